Partial Class frmF499R2C_rev0911
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF499R2C_rev0911))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CollapsablePanel3 = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.SignatureDateTextBox = New System.Windows.Forms.TextBox()
        Me.tblF499R2cW2cBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.SignatureTitleTextBox = New System.Windows.Forms.TextBox()
        Me.ControlNumberCorrTextBox = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnSignatureDate = New System.Windows.Forms.PictureBox()
        Me.ControlNumberTextBox = New System.Windows.Forms.TextBox()
        Me.CollapsablePanel2 = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.F499R2W2CharitableCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2CharitableDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2SavingsDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ReasonsChangeTextBox = New System.Windows.Forms.TextBox()
        Me.F499R2W2SavingsCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2CharitableFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.F499R2W2CharitableNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2SavingsFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.F499R2W2SavingsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2HealthDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.CostPensionAnnuityDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.CostPensionAnnuityCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2HealthCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.CostPensionAnnuityFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.CostPensionAnnuityNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2HealthFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.F499R2W2HealthNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.UncMedTaxTipsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.UncSocSecTaxTipsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SocSecTipsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.MedTaxWithheldNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.MedWagesTipsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SocSecTaxWithheldNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SocSecWagesNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.UncMedTaxTipsFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.UncSocSecTaxTipsFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.SocSecTipsFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.MedTaxWithheldFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.MedWagesTipsFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.SocSecTaxWithheldFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.SocSecWagesFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.UncMedTaxTipsCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.UncSocSecTaxTipsCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SocSecTipsCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.MedTaxWithheldCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.MedWagesTipsCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SocSecTaxWithheldCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SocSecWagesCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.SalActNo324NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SalActNo324FlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.SalActNo324CorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.ContCODAPlansNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.ContCODAPlansFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.RetirementFundFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.TaxWithheldFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.ReimbursedExpensesFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.RetirementFundNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TaxWithheldNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.ReimbursedExpensesNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TotalWagesNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TipsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.AllowancesNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.CommissionsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.WagesNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.UncMedTaxTipsDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.UncSocSecTaxTipsDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SocSecTipsDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.MedTaxWithheldDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.MedWagesTipsDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SocSecTaxWithheldDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SocSecWagesDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.SalActNo324DiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.ContCODAPlansCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.ContCODAPlansDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.RetirementFundCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.RetirementFundDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TaxWithheldDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TaxWithheldCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.ReimbursedExpensesCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TotalWagesCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TipsCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.AllowancesCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.CommissionsCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.WagesFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.CommissionsFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.AllowancesFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.TipsFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.WagesCorrNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.ReimbursedExpensesDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TotalWagesDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TipsDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.AllowancesDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.CommissionsDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.WagesDiffNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.CollapsablePanel1 = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CorrDupCheckBox = New System.Windows.Forms.CheckBox()
        Me.LastMotherCorrTextBox = New System.Windows.Forms.TextBox()
        Me.LastFatherCorrTextBox = New System.Windows.Forms.TextBox()
        Me.FirstNameCorrTextBox = New System.Windows.Forms.TextBox()
        Me.MiddleNameCorrTextBox = New System.Windows.Forms.TextBox()
        Me.SocialSecurityNoCorrMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.CompleteNameTextBox = New System.Windows.Forms.TextBox()
        Me.NameIncorrFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.SocialSecurityNoMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.SocSecIncorrFlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.CityCorrTextBox = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.StateCorrTextBox = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.ZipCodeCorrMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.DatePenStartTextBox = New System.Windows.Forms.TextBox()
        Me.btnDatePenStart = New System.Windows.Forms.PictureBox()
        Me.PayYearCorrTextBox = New System.Windows.Forms.TextBox()
        Me.OperationCloseDateCorrTextBox = New System.Windows.Forms.TextBox()
        Me.Address1CorrTextBox = New System.Windows.Forms.TextBox()
        Me.Address2CorrTextBox = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CEGerror = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CustomPanel3 = New VALRENO.CustomPanel()
        Me.HeaderTextLabel = New System.Windows.Forms.Label()
        Me.tblF499R2cW2cTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF499R2cW2cTableAdapter()
        Me.TableAdapterManager = New GarmeVel.dsClientDataTableAdapters.TableAdapterManager()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.CollapsablePanel3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.tblF499R2cW2cBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSignatureDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsablePanel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.CollapsablePanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.btnDatePenStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.btnDelete)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.CEGerror.SetError(Me.Panel1, resources.GetString("Panel1.Error"))
        Me.CEGerror.SetIconAlignment(Me.Panel1, CType(resources.GetObject("Panel1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Panel1, CType(resources.GetObject("Panel1.IconPadding"), Integer))
        Me.Panel1.Name = "Panel1"
        '
        'btnPrint
        '
        resources.ApplyResources(Me.btnPrint, "btnPrint")
        Me.CEGerror.SetError(Me.btnPrint, resources.GetString("btnPrint.Error"))
        Me.CEGerror.SetIconAlignment(Me.btnPrint, CType(resources.GetObject("btnPrint.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.btnPrint, CType(resources.GetObject("btnPrint.IconPadding"), Integer))
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.CEGerror.SetError(Me.btnDelete, resources.GetString("btnDelete.Error"))
        Me.CEGerror.SetIconAlignment(Me.btnDelete, CType(resources.GetObject("btnDelete.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.btnDelete, CType(resources.GetObject("btnDelete.IconPadding"), Integer))
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabStop = False
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.CEGerror.SetError(Me.btnSave, resources.GetString("btnSave.Error"))
        Me.CEGerror.SetIconAlignment(Me.btnSave, CType(resources.GetObject("btnSave.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.btnSave, CType(resources.GetObject("btnSave.IconPadding"), Integer))
        Me.btnSave.Name = "btnSave"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.CEGerror.SetError(Me.btnCancel, resources.GetString("btnCancel.Error"))
        Me.CEGerror.SetIconAlignment(Me.btnCancel, CType(resources.GetObject("btnCancel.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.btnCancel, CType(resources.GetObject("btnCancel.IconPadding"), Integer))
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.CollapsablePanel3)
        Me.Panel2.Controls.Add(Me.CollapsablePanel2)
        Me.Panel2.Controls.Add(Me.CollapsablePanel1)
        Me.CEGerror.SetError(Me.Panel2, resources.GetString("Panel2.Error"))
        Me.CEGerror.SetIconAlignment(Me.Panel2, CType(resources.GetObject("Panel2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Panel2, CType(resources.GetObject("Panel2.IconPadding"), Integer))
        Me.Panel2.Name = "Panel2"
        '
        'CollapsablePanel3
        '
        resources.ApplyResources(Me.CollapsablePanel3, "CollapsablePanel3")
        Me.CollapsablePanel3.AnimationRate = 20
        Me.CollapsablePanel3.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel3.Controls.Add(Me.TableLayoutPanel3)
        Me.CEGerror.SetError(Me.CollapsablePanel3, resources.GetString("CollapsablePanel3.Error"))
        Me.CollapsablePanel3.HeaderIndent = 0
        Me.CollapsablePanel3.HeaderText = "Sign Here"
        Me.CollapsablePanel3.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel3.HeadingBackgroundImage = Nothing
        Me.CollapsablePanel3.HeadingBackgroundImageImageLayout = System.Windows.Forms.ImageLayout.Tile
        Me.CollapsablePanel3.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel3.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel3.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CEGerror.SetIconAlignment(Me.CollapsablePanel3, CType(resources.GetObject("CollapsablePanel3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.CollapsablePanel3, CType(resources.GetObject("CollapsablePanel3.IconPadding"), Integer))
        Me.CollapsablePanel3.IsCollapsed = False
        Me.CollapsablePanel3.Name = "CollapsablePanel3"
        Me.CollapsablePanel3.ShowEffect = False
        Me.CollapsablePanel3.ShowHelp = False
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.SignatureDateTextBox, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.SignatureTitleTextBox, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ControlNumberCorrTextBox, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label29, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.btnSignatureDate, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ControlNumberTextBox, 1, 3)
        Me.CEGerror.SetError(Me.TableLayoutPanel3, resources.GetString("TableLayoutPanel3.Error"))
        Me.CEGerror.SetIconAlignment(Me.TableLayoutPanel3, CType(resources.GetObject("TableLayoutPanel3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.TableLayoutPanel3, CType(resources.GetObject("TableLayoutPanel3.IconPadding"), Integer))
        Me.TableLayoutPanel3.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'SignatureDateTextBox
        '
        resources.ApplyResources(Me.SignatureDateTextBox, "SignatureDateTextBox")
        Me.SignatureDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SignatureDate", True))
        Me.CEGerror.SetError(Me.SignatureDateTextBox, resources.GetString("SignatureDateTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.SignatureDateTextBox, CType(resources.GetObject("SignatureDateTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SignatureDateTextBox, CType(resources.GetObject("SignatureDateTextBox.IconPadding"), Integer))
        Me.SignatureDateTextBox.Name = "SignatureDateTextBox"
        '
        'tblF499R2cW2cBindingSource
        '
        Me.tblF499R2cW2cBindingSource.DataMember = "tblF499R2cW2c"
        Me.tblF499R2cW2cBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SignatureTitleTextBox
        '
        resources.ApplyResources(Me.SignatureTitleTextBox, "SignatureTitleTextBox")
        Me.SignatureTitleTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SignatureTitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SignatureTitle", True))
        Me.CEGerror.SetError(Me.SignatureTitleTextBox, resources.GetString("SignatureTitleTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.SignatureTitleTextBox, CType(resources.GetObject("SignatureTitleTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SignatureTitleTextBox, CType(resources.GetObject("SignatureTitleTextBox.IconPadding"), Integer))
        Me.SignatureTitleTextBox.Name = "SignatureTitleTextBox"
        '
        'ControlNumberCorrTextBox
        '
        resources.ApplyResources(Me.ControlNumberCorrTextBox, "ControlNumberCorrTextBox")
        Me.ControlNumberCorrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ControlNumberCorr", True))
        Me.CEGerror.SetError(Me.ControlNumberCorrTextBox, resources.GetString("ControlNumberCorrTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.ControlNumberCorrTextBox, CType(resources.GetObject("ControlNumberCorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.ControlNumberCorrTextBox, CType(resources.GetObject("ControlNumberCorrTextBox.IconPadding"), Integer))
        Me.ControlNumberCorrTextBox.Name = "ControlNumberCorrTextBox"
        Me.ControlNumberCorrTextBox.ReadOnly = True
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.CEGerror.SetError(Me.Label27, resources.GetString("Label27.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label27, CType(resources.GetObject("Label27.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label27, CType(resources.GetObject("Label27.IconPadding"), Integer))
        Me.Label27.Name = "Label27"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.CEGerror.SetError(Me.Label28, resources.GetString("Label28.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label28, CType(resources.GetObject("Label28.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label28, CType(resources.GetObject("Label28.IconPadding"), Integer))
        Me.Label28.Name = "Label28"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.CEGerror.SetError(Me.Label29, resources.GetString("Label29.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label29, CType(resources.GetObject("Label29.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label29, CType(resources.GetObject("Label29.IconPadding"), Integer))
        Me.Label29.Name = "Label29"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label31, 2)
        Me.CEGerror.SetError(Me.Label31, resources.GetString("Label31.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label31, CType(resources.GetObject("Label31.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label31, CType(resources.GetObject("Label31.IconPadding"), Integer))
        Me.Label31.Name = "Label31"
        '
        'btnSignatureDate
        '
        resources.ApplyResources(Me.btnSignatureDate, "btnSignatureDate")
        Me.btnSignatureDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CEGerror.SetError(Me.btnSignatureDate, resources.GetString("btnSignatureDate.Error"))
        Me.CEGerror.SetIconAlignment(Me.btnSignatureDate, CType(resources.GetObject("btnSignatureDate.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.btnSignatureDate, CType(resources.GetObject("btnSignatureDate.IconPadding"), Integer))
        Me.btnSignatureDate.Image = My.Resources.Resources.ac0047_24
        Me.btnSignatureDate.Name = "btnSignatureDate"
        Me.btnSignatureDate.TabStop = False
        '
        'ControlNumberTextBox
        '
        resources.ApplyResources(Me.ControlNumberTextBox, "ControlNumberTextBox")
        Me.TableLayoutPanel3.SetColumnSpan(Me.ControlNumberTextBox, 2)
        Me.ControlNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ControlNumber", True))
        Me.CEGerror.SetError(Me.ControlNumberTextBox, resources.GetString("ControlNumberTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.ControlNumberTextBox, CType(resources.GetObject("ControlNumberTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.ControlNumberTextBox, CType(resources.GetObject("ControlNumberTextBox.IconPadding"), Integer))
        Me.ControlNumberTextBox.Name = "ControlNumberTextBox"
        Me.ControlNumberTextBox.ReadOnly = True
        '
        'CollapsablePanel2
        '
        resources.ApplyResources(Me.CollapsablePanel2, "CollapsablePanel2")
        Me.CollapsablePanel2.AnimationRate = 20
        Me.CollapsablePanel2.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel2.Controls.Add(Me.TableLayoutPanel2)
        Me.CEGerror.SetError(Me.CollapsablePanel2, resources.GetString("CollapsablePanel2.Error"))
        Me.CollapsablePanel2.HeaderIndent = 0
        Me.CollapsablePanel2.HeaderText = "W-2 Corrections"
        Me.CollapsablePanel2.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel2.HeadingBackgroundImage = Nothing
        Me.CollapsablePanel2.HeadingBackgroundImageImageLayout = System.Windows.Forms.ImageLayout.Tile
        Me.CollapsablePanel2.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel2.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel2.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CEGerror.SetIconAlignment(Me.CollapsablePanel2, CType(resources.GetObject("CollapsablePanel2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.CollapsablePanel2, CType(resources.GetObject("CollapsablePanel2.IconPadding"), Integer))
        Me.CollapsablePanel2.IsCollapsed = False
        Me.CollapsablePanel2.Name = "CollapsablePanel2"
        Me.CollapsablePanel2.ShowEffect = False
        Me.CollapsablePanel2.ShowHelp = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Label45, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2CharitableCorrNumericTextBox, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2CharitableDiffNumericTextBox, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2SavingsDiffNumericTextBox, 4, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Label44, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.ReasonsChangeTextBox, 1, 22)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2SavingsCorrNumericTextBox, 3, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2CharitableFlagCheckBox, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label43, 0, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.chkAll, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2CharitableNumericTextBox, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2SavingsFlagCheckBox, 2, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2SavingsNumericTextBox, 1, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2HealthDiffNumericTextBox, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.CostPensionAnnuityDiffNumericTextBox, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CostPensionAnnuityCorrNumericTextBox, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2HealthCorrNumericTextBox, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.CostPensionAnnuityFlagCheckBox, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CostPensionAnnuityNumericTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2HealthFlagCheckBox, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label30, 0, 22)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2HealthNumericTextBox, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 0, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 0, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.Label23, 0, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.Label22, 0, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.Label20, 0, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.Label21, 0, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Label19, 0, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.UncMedTaxTipsNumericTextBox, 1, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.UncSocSecTaxTipsNumericTextBox, 1, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecTipsNumericTextBox, 1, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.MedTaxWithheldNumericTextBox, 1, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.MedWagesTipsNumericTextBox, 1, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecTaxWithheldNumericTextBox, 1, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecWagesNumericTextBox, 1, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.UncMedTaxTipsFlagCheckBox, 2, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.UncSocSecTaxTipsFlagCheckBox, 2, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecTipsFlagCheckBox, 2, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.MedTaxWithheldFlagCheckBox, 2, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.MedWagesTipsFlagCheckBox, 2, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecTaxWithheldFlagCheckBox, 2, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecWagesFlagCheckBox, 2, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.UncMedTaxTipsCorrNumericTextBox, 3, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.UncSocSecTaxTipsCorrNumericTextBox, 3, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecTipsCorrNumericTextBox, 3, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.MedTaxWithheldCorrNumericTextBox, 3, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.MedWagesTipsCorrNumericTextBox, 3, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecTaxWithheldCorrNumericTextBox, 3, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecWagesCorrNumericTextBox, 3, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.SalActNo324NumericTextBox, 1, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.SalActNo324FlagCheckBox, 2, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.SalActNo324CorrNumericTextBox, 3, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.ContCODAPlansNumericTextBox, 1, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.ContCODAPlansFlagCheckBox, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.RetirementFundFlagCheckBox, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.TaxWithheldFlagCheckBox, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.ReimbursedExpensesFlagCheckBox, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.RetirementFundNumericTextBox, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.TaxWithheldNumericTextBox, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.ReimbursedExpensesNumericTextBox, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.TotalWagesNumericTextBox, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.TipsNumericTextBox, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.AllowancesNumericTextBox, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CommissionsNumericTextBox, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.WagesNumericTextBox, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.UncMedTaxTipsDiffNumericTextBox, 4, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.UncSocSecTaxTipsDiffNumericTextBox, 4, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecTipsDiffNumericTextBox, 4, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.MedTaxWithheldDiffNumericTextBox, 4, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.MedWagesTipsDiffNumericTextBox, 4, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecTaxWithheldDiffNumericTextBox, 4, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.SocSecWagesDiffNumericTextBox, 4, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.SalActNo324DiffNumericTextBox, 4, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.ContCODAPlansCorrNumericTextBox, 3, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.ContCODAPlansDiffNumericTextBox, 4, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.RetirementFundCorrNumericTextBox, 3, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.RetirementFundDiffNumericTextBox, 4, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.TaxWithheldDiffNumericTextBox, 4, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.TaxWithheldCorrNumericTextBox, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.ReimbursedExpensesCorrNumericTextBox, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.TotalWagesCorrNumericTextBox, 3, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.TipsCorrNumericTextBox, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.AllowancesCorrNumericTextBox, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CommissionsCorrNumericTextBox, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.WagesFlagCheckBox, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CommissionsFlagCheckBox, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.AllowancesFlagCheckBox, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.TipsFlagCheckBox, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.WagesCorrNumericTextBox, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.ReimbursedExpensesDiffNumericTextBox, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.TotalWagesDiffNumericTextBox, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.TipsDiffNumericTextBox, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.AllowancesDiffNumericTextBox, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CommissionsDiffNumericTextBox, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.WagesDiffNumericTextBox, 4, 4)
        Me.CEGerror.SetError(Me.TableLayoutPanel2, resources.GetString("TableLayoutPanel2.Error"))
        Me.CEGerror.SetIconAlignment(Me.TableLayoutPanel2, CType(resources.GetObject("TableLayoutPanel2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.TableLayoutPanel2, CType(resources.GetObject("TableLayoutPanel2.IconPadding"), Integer))
        Me.TableLayoutPanel2.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.CEGerror.SetError(Me.Label45, resources.GetString("Label45.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label45, CType(resources.GetObject("Label45.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label45, CType(resources.GetObject("Label45.IconPadding"), Integer))
        Me.Label45.Name = "Label45"
        '
        'F499R2W2CharitableCorrNumericTextBox
        '
        resources.ApplyResources(Me.F499R2W2CharitableCorrNumericTextBox, "F499R2W2CharitableCorrNumericTextBox")
        Me.F499R2W2CharitableCorrNumericTextBox.AllowNegatives = True
        Me.F499R2W2CharitableCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ContributionsCorr", True))
        Me.F499R2W2CharitableCorrNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2CharitableCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.F499R2W2CharitableCorrNumericTextBox, resources.GetString("F499R2W2CharitableCorrNumericTextBox.Error"))
        Me.F499R2W2CharitableCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.F499R2W2CharitableCorrNumericTextBox, CType(resources.GetObject("F499R2W2CharitableCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2CharitableCorrNumericTextBox, CType(resources.GetObject("F499R2W2CharitableCorrNumericTextBox.IconPadding"), Integer))
        Me.F499R2W2CharitableCorrNumericTextBox.Name = "F499R2W2CharitableCorrNumericTextBox"
        Me.F499R2W2CharitableCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2CharitableCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftParenthesis
        Me.F499R2W2CharitableCorrNumericTextBox.ReadOnly = True
        Me.F499R2W2CharitableCorrNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2CharitableCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2CharitableDiffNumericTextBox
        '
        resources.ApplyResources(Me.F499R2W2CharitableDiffNumericTextBox, "F499R2W2CharitableDiffNumericTextBox")
        Me.F499R2W2CharitableDiffNumericTextBox.AllowNegatives = True
        Me.F499R2W2CharitableDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ContributionsDiff", True))
        Me.F499R2W2CharitableDiffNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2CharitableDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.F499R2W2CharitableDiffNumericTextBox, resources.GetString("F499R2W2CharitableDiffNumericTextBox.Error"))
        Me.F499R2W2CharitableDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.F499R2W2CharitableDiffNumericTextBox, CType(resources.GetObject("F499R2W2CharitableDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2CharitableDiffNumericTextBox, CType(resources.GetObject("F499R2W2CharitableDiffNumericTextBox.IconPadding"), Integer))
        Me.F499R2W2CharitableDiffNumericTextBox.Name = "F499R2W2CharitableDiffNumericTextBox"
        Me.F499R2W2CharitableDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2CharitableDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftParenthesis
        Me.F499R2W2CharitableDiffNumericTextBox.ReadOnly = True
        Me.F499R2W2CharitableDiffNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2CharitableDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2SavingsDiffNumericTextBox
        '
        resources.ApplyResources(Me.F499R2W2SavingsDiffNumericTextBox, "F499R2W2SavingsDiffNumericTextBox")
        Me.F499R2W2SavingsDiffNumericTextBox.AllowNegatives = True
        Me.F499R2W2SavingsDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SaveDuplicateDiff", True))
        Me.F499R2W2SavingsDiffNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2SavingsDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.F499R2W2SavingsDiffNumericTextBox, resources.GetString("F499R2W2SavingsDiffNumericTextBox.Error"))
        Me.F499R2W2SavingsDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.F499R2W2SavingsDiffNumericTextBox, CType(resources.GetObject("F499R2W2SavingsDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2SavingsDiffNumericTextBox, CType(resources.GetObject("F499R2W2SavingsDiffNumericTextBox.IconPadding"), Integer))
        Me.F499R2W2SavingsDiffNumericTextBox.Name = "F499R2W2SavingsDiffNumericTextBox"
        Me.F499R2W2SavingsDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2SavingsDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftParenthesis
        Me.F499R2W2SavingsDiffNumericTextBox.ReadOnly = True
        Me.F499R2W2SavingsDiffNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2SavingsDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.CEGerror.SetError(Me.Label44, resources.GetString("Label44.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label44, CType(resources.GetObject("Label44.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label44, CType(resources.GetObject("Label44.IconPadding"), Integer))
        Me.Label44.Name = "Label44"
        '
        'ReasonsChangeTextBox
        '
        resources.ApplyResources(Me.ReasonsChangeTextBox, "ReasonsChangeTextBox")
        Me.ReasonsChangeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel2.SetColumnSpan(Me.ReasonsChangeTextBox, 4)
        Me.ReasonsChangeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ReasonsChange", True))
        Me.CEGerror.SetError(Me.ReasonsChangeTextBox, resources.GetString("ReasonsChangeTextBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.ReasonsChangeTextBox, CType(resources.GetObject("ReasonsChangeTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.ReasonsChangeTextBox, CType(resources.GetObject("ReasonsChangeTextBox.IconPadding"), Integer))
        Me.ReasonsChangeTextBox.MaximumSize = New System.Drawing.Size(400, 150)
        Me.ReasonsChangeTextBox.Name = "ReasonsChangeTextBox"
        '
        'F499R2W2SavingsCorrNumericTextBox
        '
        resources.ApplyResources(Me.F499R2W2SavingsCorrNumericTextBox, "F499R2W2SavingsCorrNumericTextBox")
        Me.F499R2W2SavingsCorrNumericTextBox.AllowNegatives = True
        Me.F499R2W2SavingsCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SaveDuplicateCorr", True))
        Me.F499R2W2SavingsCorrNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2SavingsCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.F499R2W2SavingsCorrNumericTextBox, resources.GetString("F499R2W2SavingsCorrNumericTextBox.Error"))
        Me.F499R2W2SavingsCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.F499R2W2SavingsCorrNumericTextBox, CType(resources.GetObject("F499R2W2SavingsCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2SavingsCorrNumericTextBox, CType(resources.GetObject("F499R2W2SavingsCorrNumericTextBox.IconPadding"), Integer))
        Me.F499R2W2SavingsCorrNumericTextBox.Name = "F499R2W2SavingsCorrNumericTextBox"
        Me.F499R2W2SavingsCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2SavingsCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftParenthesis
        Me.F499R2W2SavingsCorrNumericTextBox.ReadOnly = True
        Me.F499R2W2SavingsCorrNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2SavingsCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2CharitableFlagCheckBox
        '
        resources.ApplyResources(Me.F499R2W2CharitableFlagCheckBox, "F499R2W2CharitableFlagCheckBox")
        Me.F499R2W2CharitableFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "ContributionsFlag", True))
        Me.CEGerror.SetError(Me.F499R2W2CharitableFlagCheckBox, resources.GetString("F499R2W2CharitableFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.F499R2W2CharitableFlagCheckBox, CType(resources.GetObject("F499R2W2CharitableFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2CharitableFlagCheckBox, CType(resources.GetObject("F499R2W2CharitableFlagCheckBox.IconPadding"), Integer))
        Me.F499R2W2CharitableFlagCheckBox.Name = "F499R2W2CharitableFlagCheckBox"
        Me.F499R2W2CharitableFlagCheckBox.UseVisualStyleBackColor = True
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.CEGerror.SetError(Me.Label43, resources.GetString("Label43.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label43, CType(resources.GetObject("Label43.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label43, CType(resources.GetObject("Label43.IconPadding"), Integer))
        Me.Label43.Name = "Label43"
        '
        'chkAll
        '
        resources.ApplyResources(Me.chkAll, "chkAll")
        Me.CEGerror.SetError(Me.chkAll, resources.GetString("chkAll.Error"))
        Me.CEGerror.SetIconAlignment(Me.chkAll, CType(resources.GetObject("chkAll.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.chkAll, CType(resources.GetObject("chkAll.IconPadding"), Integer))
        Me.chkAll.Name = "chkAll"
        Me.chkAll.UseVisualStyleBackColor = True
        '
        'F499R2W2CharitableNumericTextBox
        '
        resources.ApplyResources(Me.F499R2W2CharitableNumericTextBox, "F499R2W2CharitableNumericTextBox")
        Me.F499R2W2CharitableNumericTextBox.AllowNegatives = True
        Me.F499R2W2CharitableNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "Contributions", True))
        Me.F499R2W2CharitableNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2CharitableNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.F499R2W2CharitableNumericTextBox, resources.GetString("F499R2W2CharitableNumericTextBox.Error"))
        Me.F499R2W2CharitableNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.F499R2W2CharitableNumericTextBox, CType(resources.GetObject("F499R2W2CharitableNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2CharitableNumericTextBox, CType(resources.GetObject("F499R2W2CharitableNumericTextBox.IconPadding"), Integer))
        Me.F499R2W2CharitableNumericTextBox.Name = "F499R2W2CharitableNumericTextBox"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
