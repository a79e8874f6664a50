<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmF4807Cc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF4807Cc))
        Me.Panel_Fill = New System.Windows.Forms.Panel
        Me.CollapsablePanel1 = New VALRENO.Forms.CollapsablePanel
        Me.TableLayoutPanel_Plans = New System.Windows.Forms.TableLayoutPanel
        Me.GroupBoxDistribCode = New VALRENO.Forms.GroupBoxExt
        Me.RadioButtonExt9 = New VALRENO.Forms.RadioButtonExt
        Me.optL = New VALRENO.Forms.RadioButtonExt
        Me.optK = New VALRENO.Forms.RadioButtonExt
        Me.optJ = New VALRENO.Forms.RadioButtonExt
        Me.optI = New VALRENO.Forms.RadioButtonExt
        Me.optH = New VALRENO.Forms.RadioButtonExt
        Me.optG = New VALRENO.Forms.RadioButtonExt
        Me.optF = New VALRENO.Forms.RadioButtonExt
        Me.optE = New VALRENO.Forms.RadioButtonExt
        Me.optD = New VALRENO.Forms.RadioButtonExt
        Me.optC = New VALRENO.Forms.RadioButtonExt
        Me.optB = New VALRENO.Forms.RadioButtonExt
        Me.optA = New VALRENO.Forms.RadioButtonExt
        Me.TblF4807CcBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData
        Me.Label6 = New System.Windows.Forms.Label
        Me.Paid14NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Paid14ENumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid14DNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid14CNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid14BNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid14ANumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid9NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid8NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid7NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid6NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid5NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid4NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid3NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid2NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid1NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.optPlanGroupBoxExt = New VALRENO.Forms.GroupBoxExt
        Me.rblNonQuad = New VALRENO.Forms.RadioButtonExt
        Me.RadioButtonExt5 = New VALRENO.Forms.RadioButtonExt
        Me.rblPrivate = New VALRENO.Forms.RadioButtonExt
        Me.rblGovernment = New VALRENO.Forms.RadioButtonExt
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.optFormDistGroupBoxExt = New VALRENO.Forms.GroupBoxExt
        Me.RadioButtonExt4 = New VALRENO.Forms.RadioButtonExt
        Me.rblAnnuity = New VALRENO.Forms.RadioButtonExt
        Me.rblPartial = New VALRENO.Forms.RadioButtonExt
        Me.rblTotal = New VALRENO.Forms.RadioButtonExt
        Me.Label21 = New System.Windows.Forms.Label
        Me.Paid10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid12NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Paid13NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.CollapsablePanel_PayeeInfo = New VALRENO.Forms.CollapsablePanel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.PayeeZipMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.SocialSecurityNoMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.PayeeCityTextBox = New System.Windows.Forms.TextBox
        Me.PayeeAddress2TextBox = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.PayeeAddress1TextBox = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.ControlNoTextBox = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.PayeeStateTextBox = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TypeOfBusinessComboBox = New System.Windows.Forms.ComboBox
        Me.TblTypeOfBusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BankAcctNumberTextBox1 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.F4807CAmendedCheckBox = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.AmendedDateTextBox = New System.Windows.Forms.TextBox
        Me.TblF4807CBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_Bottom = New System.Windows.Forms.Panel
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.CustomPanel3 = New VALRENO.CustomPanel
        Me.HeaderTextLabel = New System.Windows.Forms.Label
        Me.CEGerror = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TblF4807CcTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4807CcTableAdapter
        Me.TblF4807CTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4807CTableAdapter
        Me.Panel_Fill.SuspendLayout()
        Me.CollapsablePanel1.SuspendLayout()
        Me.TableLayoutPanel_Plans.SuspendLayout()
        Me.GroupBoxDistribCode.SuspendLayout()
        CType(Me.TblF4807CcBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.optPlanGroupBoxExt.SuspendLayout()
        Me.optFormDistGroupBoxExt.SuspendLayout()
        Me.CollapsablePanel_PayeeInfo.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.TblTypeOfBusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF4807CBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Bottom.SuspendLayout()
        Me.CustomPanel3.SuspendLayout()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_Fill
        '
        resources.ApplyResources(Me.Panel_Fill, "Panel_Fill")
        Me.Panel_Fill.Controls.Add(Me.CollapsablePanel1)
        Me.Panel_Fill.Controls.Add(Me.CollapsablePanel_PayeeInfo)
        Me.Panel_Fill.Name = "Panel_Fill"
        '
        'CollapsablePanel1
        '
        Me.CollapsablePanel1.AnimationRate = 20
        resources.ApplyResources(Me.CollapsablePanel1, "CollapsablePanel1")
        Me.CollapsablePanel1.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel1.Controls.Add(Me.TableLayoutPanel_Plans)
        Me.CollapsablePanel1.HeaderIndent = 0
        Me.CollapsablePanel1.HeaderText = "Retirement Plans and Annuities Information"
        Me.CollapsablePanel1.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel1.HeadingBackgroundImage = Nothing
        Me.CollapsablePanel1.HeadingBackgroundImageImageLayout = System.Windows.Forms.ImageLayout.Tile
        Me.CollapsablePanel1.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel1.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel1.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel1.IsCollapsed = False
        Me.CollapsablePanel1.Name = "CollapsablePanel1"
        Me.CollapsablePanel1.ShowEffect = False
        Me.CollapsablePanel1.ShowHelp = False
        '
        'TableLayoutPanel_Plans
        '
        resources.ApplyResources(Me.TableLayoutPanel_Plans, "TableLayoutPanel_Plans")
        Me.TableLayoutPanel_Plans.Controls.Add(Me.GroupBoxDistribCode, 4, 22)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label6, 0, 26)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid14NumericTextBox, 6, 8)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label16, 0, 24)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid14ENumericTextBox, 6, 20)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid14DNumericTextBox, 6, 18)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid14CNumericTextBox, 6, 16)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid14BNumericTextBox, 6, 14)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid14ANumericTextBox, 6, 12)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid9NumericTextBox, 2, 22)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid8NumericTextBox, 2, 20)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid7NumericTextBox, 2, 16)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid6NumericTextBox, 2, 14)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid5NumericTextBox, 2, 12)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid4NumericTextBox, 2, 10)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid3NumericTextBox, 2, 8)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid2NumericTextBox, 2, 6)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid1NumericTextBox, 2, 4)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label41, 4, 14)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label46, 4, 20)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label43, 4, 18)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label42, 4, 16)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label40, 4, 12)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label39, 4, 10)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label38, 4, 8)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label36, 4, 6)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label35, 4, 4)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label34, 0, 22)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label20, 0, 16)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label19, 0, 12)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label15, 0, 10)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.optPlanGroupBoxExt, 4, 0)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label37, 0, 14)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label25, 6, 2)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label24, 4, 2)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label1, 0, 4)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label2, 0, 6)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label3, 0, 8)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label22, 0, 2)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label23, 2, 2)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.optFormDistGroupBoxExt, 0, 0)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Label21, 0, 20)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid10NumericTextBox, 2, 24)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid11NumericTextBox, 2, 26)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid12NumericTextBox, 6, 4)
        Me.TableLayoutPanel_Plans.Controls.Add(Me.Paid13NumericTextBox, 6, 6)
        Me.TableLayoutPanel_Plans.Name = "TableLayoutPanel_Plans"
        '
        'GroupBoxDistribCode
        '
        Me.TableLayoutPanel_Plans.SetColumnSpan(Me.GroupBoxDistribCode, 3)
        Me.GroupBoxDistribCode.Controls.Add(Me.RadioButtonExt9)
        Me.GroupBoxDistribCode.Controls.Add(Me.optL)
        Me.GroupBoxDistribCode.Controls.Add(Me.optK)
        Me.GroupBoxDistribCode.Controls.Add(Me.optJ)
        Me.GroupBoxDistribCode.Controls.Add(Me.optI)
        Me.GroupBoxDistribCode.Controls.Add(Me.optH)
        Me.GroupBoxDistribCode.Controls.Add(Me.optG)
        Me.GroupBoxDistribCode.Controls.Add(Me.optF)
        Me.GroupBoxDistribCode.Controls.Add(Me.optE)
        Me.GroupBoxDistribCode.Controls.Add(Me.optD)
        Me.GroupBoxDistribCode.Controls.Add(Me.optC)
        Me.GroupBoxDistribCode.Controls.Add(Me.optB)
        Me.GroupBoxDistribCode.Controls.Add(Me.optA)
        Me.GroupBoxDistribCode.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblF4807CcBindingSource, "DistributionCode", True))
        resources.ApplyResources(Me.GroupBoxDistribCode, "GroupBoxDistribCode")
        Me.GroupBoxDistribCode.Name = "GroupBoxDistribCode"
        Me.TableLayoutPanel_Plans.SetRowSpan(Me.GroupBoxDistribCode, 9)
        Me.GroupBoxDistribCode.SelectedValue = "0"
        Me.GroupBoxDistribCode.TabStop = False
        '
        'RadioButtonExt9
        '
        resources.ApplyResources(Me.RadioButtonExt9, "RadioButtonExt9")
        Me.RadioButtonExt9.Checked = True
        Me.RadioButtonExt9.Name = "RadioButtonExt9"
        Me.RadioButtonExt9.TabStop = True
        Me.RadioButtonExt9.UseVisualStyleBackColor = True
        Me.RadioButtonExt9.Value = "0"
        '
        'optL
        '
        resources.ApplyResources(Me.optL, "optL")
        Me.optL.Name = "optL"
        Me.optL.UseVisualStyleBackColor = True
        Me.optL.Value = "L"
        '
        'optK
        '
        resources.ApplyResources(Me.optK, "optK")
        Me.optK.Name = "optK"
        Me.optK.UseVisualStyleBackColor = True
        Me.optK.Value = "K"
        '
        'optJ
        '
        resources.ApplyResources(Me.optJ, "optJ")
        Me.optJ.Name = "optJ"
        Me.optJ.UseVisualStyleBackColor = True
        Me.optJ.Value = "J"
        '
        'optI
        '
        resources.ApplyResources(Me.optI, "optI")
        Me.optI.Name = "optI"
        Me.optI.UseVisualStyleBackColor = True
        Me.optI.Value = "I"
        '
        'optH
        '
        resources.ApplyResources(Me.optH, "optH")
        Me.optH.Name = "optH"
        Me.optH.UseVisualStyleBackColor = True
        Me.optH.Value = "H"
        '
        'optG
        '
        resources.ApplyResources(Me.optG, "optG")
        Me.optG.Name = "optG"
        Me.optG.UseVisualStyleBackColor = True
        Me.optG.Value = "G"
        '
        'optF
        '
        resources.ApplyResources(Me.optF, "optF")
        Me.optF.Name = "optF"
        Me.optF.UseVisualStyleBackColor = True
        Me.optF.Value = "F"
        '
        'optE
        '
        resources.ApplyResources(Me.optE, "optE")
        Me.optE.Name = "optE"
        Me.optE.UseVisualStyleBackColor = True
        Me.optE.Value = "E"
        '
        'optD
        '
        resources.ApplyResources(Me.optD, "optD")
        Me.optD.Name = "optD"
        Me.optD.UseVisualStyleBackColor = True
        Me.optD.Value = "D"
        '
        'optC
        '
        resources.ApplyResources(Me.optC, "optC")
        Me.optC.Name = "optC"
        Me.optC.UseVisualStyleBackColor = True
        Me.optC.Value = "C"
        '
        'optB
        '
        resources.ApplyResources(Me.optB, "optB")
        Me.optB.Name = "optB"
        Me.optB.UseVisualStyleBackColor = True
        Me.optB.Value = "B"
        '
        'optA
        '
        resources.ApplyResources(Me.optA, "optA")
        Me.optA.Name = "optA"
        Me.optA.UseVisualStyleBackColor = True
        Me.optA.Value = "A"
        '
        'TblF4807CcBindingSource
        '
        Me.TblF4807CcBindingSource.DataMember = "tblF4807Cc"
        Me.TblF4807CcBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Paid14NumericTextBox
        '
        Me.Paid14NumericTextBox.AllowNegatives = True
        Me.Paid14NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid14", True))
        Me.Paid14NumericTextBox.DecimalPlaces = 2
        Me.Paid14NumericTextBox.DisplayAllDecimals = True
        Me.Paid14NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid14NumericTextBox, "Paid14NumericTextBox")
        Me.Paid14NumericTextBox.Name = "Paid14NumericTextBox"
        Me.Paid14NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid14NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid14NumericTextBox.ShowNegativeColor = True
        Me.Paid14NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Paid14ENumericTextBox
        '
        Me.Paid14ENumericTextBox.AllowNegatives = True
        Me.Paid14ENumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid15E", True))
        Me.Paid14ENumericTextBox.DecimalPlaces = 2
        Me.Paid14ENumericTextBox.DisplayAllDecimals = True
        Me.Paid14ENumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid14ENumericTextBox, "Paid14ENumericTextBox")
        Me.Paid14ENumericTextBox.Name = "Paid14ENumericTextBox"
        Me.Paid14ENumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid14ENumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid14ENumericTextBox.ReadOnly = True
        Me.Paid14ENumericTextBox.ShowNegativeColor = True
        Me.Paid14ENumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid14DNumericTextBox
        '
        Me.Paid14DNumericTextBox.AllowNegatives = True
        Me.Paid14DNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid15D", True))
        Me.Paid14DNumericTextBox.DecimalPlaces = 2
        Me.Paid14DNumericTextBox.DisplayAllDecimals = True
        Me.Paid14DNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid14DNumericTextBox, "Paid14DNumericTextBox")
        Me.Paid14DNumericTextBox.Name = "Paid14DNumericTextBox"
        Me.Paid14DNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid14DNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid14DNumericTextBox.ShowNegativeColor = True
        Me.Paid14DNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid14CNumericTextBox
        '
        Me.Paid14CNumericTextBox.AllowNegatives = True
        Me.Paid14CNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid15C", True))
        Me.Paid14CNumericTextBox.DecimalPlaces = 2
        Me.Paid14CNumericTextBox.DisplayAllDecimals = True
        Me.Paid14CNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid14CNumericTextBox, "Paid14CNumericTextBox")
        Me.Paid14CNumericTextBox.Name = "Paid14CNumericTextBox"
        Me.Paid14CNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid14CNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid14CNumericTextBox.ShowNegativeColor = True
        Me.Paid14CNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid14BNumericTextBox
        '
        Me.Paid14BNumericTextBox.AllowNegatives = True
        Me.Paid14BNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid15B", True))
        Me.Paid14BNumericTextBox.DecimalPlaces = 2
        Me.Paid14BNumericTextBox.DisplayAllDecimals = True
        Me.Paid14BNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid14BNumericTextBox, "Paid14BNumericTextBox")
        Me.Paid14BNumericTextBox.Name = "Paid14BNumericTextBox"
        Me.Paid14BNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid14BNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid14BNumericTextBox.ShowNegativeColor = True
        Me.Paid14BNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid14ANumericTextBox
        '
        Me.Paid14ANumericTextBox.AllowNegatives = True
        Me.Paid14ANumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid15A", True))
        Me.Paid14ANumericTextBox.DecimalPlaces = 2
        Me.Paid14ANumericTextBox.DisplayAllDecimals = True
        Me.Paid14ANumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid14ANumericTextBox, "Paid14ANumericTextBox")
        Me.Paid14ANumericTextBox.Name = "Paid14ANumericTextBox"
        Me.Paid14ANumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid14ANumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid14ANumericTextBox.ShowNegativeColor = True
        Me.Paid14ANumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid9NumericTextBox
        '
        Me.Paid9NumericTextBox.AllowNegatives = True
        Me.Paid9NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid9", True))
        Me.Paid9NumericTextBox.DecimalPlaces = 2
        Me.Paid9NumericTextBox.DisplayAllDecimals = True
        Me.Paid9NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid9NumericTextBox, "Paid9NumericTextBox")
        Me.Paid9NumericTextBox.Name = "Paid9NumericTextBox"
        Me.Paid9NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid9NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid9NumericTextBox.ShowNegativeColor = True
        Me.Paid9NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid8NumericTextBox
        '
        Me.Paid8NumericTextBox.AllowNegatives = True
        Me.Paid8NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid8", True))
        Me.Paid8NumericTextBox.DecimalPlaces = 2
        Me.Paid8NumericTextBox.DisplayAllDecimals = True
        Me.Paid8NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid8NumericTextBox, "Paid8NumericTextBox")
        Me.Paid8NumericTextBox.Name = "Paid8NumericTextBox"
        Me.Paid8NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid8NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid8NumericTextBox.ShowNegativeColor = True
        Me.Paid8NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid7NumericTextBox
        '
        Me.Paid7NumericTextBox.AllowNegatives = True
        Me.Paid7NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid7", True))
        Me.Paid7NumericTextBox.DecimalPlaces = 2
        Me.Paid7NumericTextBox.DisplayAllDecimals = True
        Me.Paid7NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid7NumericTextBox, "Paid7NumericTextBox")
        Me.Paid7NumericTextBox.Name = "Paid7NumericTextBox"
        Me.Paid7NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid7NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid7NumericTextBox.ShowNegativeColor = True
        Me.Paid7NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid6NumericTextBox
        '
        Me.Paid6NumericTextBox.AllowNegatives = True
        Me.Paid6NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid6", True))
        Me.Paid6NumericTextBox.DecimalPlaces = 2
        Me.Paid6NumericTextBox.DisplayAllDecimals = True
        Me.Paid6NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid6NumericTextBox, "Paid6NumericTextBox")
        Me.Paid6NumericTextBox.Name = "Paid6NumericTextBox"
        Me.Paid6NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid6NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid6NumericTextBox.ShowNegativeColor = True
        Me.Paid6NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid5NumericTextBox
        '
        Me.Paid5NumericTextBox.AllowNegatives = True
        Me.Paid5NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid5", True))
        Me.Paid5NumericTextBox.DecimalPlaces = 2
        Me.Paid5NumericTextBox.DisplayAllDecimals = True
        Me.Paid5NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid5NumericTextBox, "Paid5NumericTextBox")
        Me.Paid5NumericTextBox.Name = "Paid5NumericTextBox"
        Me.Paid5NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid5NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid5NumericTextBox.ShowNegativeColor = True
        Me.Paid5NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid4NumericTextBox
        '
        Me.Paid4NumericTextBox.AllowNegatives = True
        Me.Paid4NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid4", True))
        Me.Paid4NumericTextBox.DecimalPlaces = 2
        Me.Paid4NumericTextBox.DisplayAllDecimals = True
        Me.Paid4NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid4NumericTextBox, "Paid4NumericTextBox")
        Me.Paid4NumericTextBox.Name = "Paid4NumericTextBox"
        Me.Paid4NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid4NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid4NumericTextBox.ShowNegativeColor = True
        Me.Paid4NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid3NumericTextBox
        '
        Me.Paid3NumericTextBox.AllowNegatives = True
        Me.Paid3NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid3", True))
        Me.Paid3NumericTextBox.DecimalPlaces = 2
        Me.Paid3NumericTextBox.DisplayAllDecimals = True
        Me.Paid3NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid3NumericTextBox, "Paid3NumericTextBox")
        Me.Paid3NumericTextBox.Name = "Paid3NumericTextBox"
        Me.Paid3NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid3NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid3NumericTextBox.ShowNegativeColor = True
        Me.Paid3NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid2NumericTextBox
        '
        Me.Paid2NumericTextBox.AllowNegatives = True
        Me.Paid2NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid2", True))
        Me.Paid2NumericTextBox.DecimalPlaces = 2
        Me.Paid2NumericTextBox.DisplayAllDecimals = True
        Me.Paid2NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid2NumericTextBox, "Paid2NumericTextBox")
        Me.Paid2NumericTextBox.Name = "Paid2NumericTextBox"
        Me.Paid2NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid2NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid2NumericTextBox.ShowNegativeColor = True
        Me.Paid2NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid1NumericTextBox
        '
        Me.Paid1NumericTextBox.AllowNegatives = True
        Me.Paid1NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid1", True))
        Me.Paid1NumericTextBox.DecimalPlaces = 2
        Me.Paid1NumericTextBox.DisplayAllDecimals = True
        Me.Paid1NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid1NumericTextBox, "Paid1NumericTextBox")
        Me.Paid1NumericTextBox.Name = "Paid1NumericTextBox"
        Me.Paid1NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid1NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid1NumericTextBox.ShowNegativeColor = True
        Me.Paid1NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'optPlanGroupBoxExt
        '
        Me.TableLayoutPanel_Plans.SetColumnSpan(Me.optPlanGroupBoxExt, 3)
        Me.optPlanGroupBoxExt.Controls.Add(Me.rblNonQuad)
        Me.optPlanGroupBoxExt.Controls.Add(Me.RadioButtonExt5)
        Me.optPlanGroupBoxExt.Controls.Add(Me.rblPrivate)
        Me.optPlanGroupBoxExt.Controls.Add(Me.rblGovernment)
        Me.optPlanGroupBoxExt.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblF4807CcBindingSource, "optPlan", True))
        resources.ApplyResources(Me.optPlanGroupBoxExt, "optPlanGroupBoxExt")
        Me.optPlanGroupBoxExt.Name = "optPlanGroupBoxExt"
        Me.optPlanGroupBoxExt.SelectedValue = Nothing
        Me.optPlanGroupBoxExt.TabStop = False
        '
        'rblNonQuad
        '
        resources.ApplyResources(Me.rblNonQuad, "rblNonQuad")
        Me.rblNonQuad.Name = "rblNonQuad"
        Me.rblNonQuad.UseVisualStyleBackColor = True
        Me.rblNonQuad.Value = "3"
        '
        'RadioButtonExt5
        '
        resources.ApplyResources(Me.RadioButtonExt5, "RadioButtonExt5")
        Me.RadioButtonExt5.Name = "RadioButtonExt5"
        Me.RadioButtonExt5.UseVisualStyleBackColor = True
        Me.RadioButtonExt5.Value = "0"
        '
        'rblPrivate
        '
        resources.ApplyResources(Me.rblPrivate, "rblPrivate")
        Me.rblPrivate.Name = "rblPrivate"
        Me.rblPrivate.UseVisualStyleBackColor = True
        Me.rblPrivate.Value = "2"
        '
        'rblGovernment
        '
        resources.ApplyResources(Me.rblGovernment, "rblGovernment")
        Me.rblGovernment.Name = "rblGovernment"
        Me.rblGovernment.UseVisualStyleBackColor = True
        Me.rblGovernment.Value = "1"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'optFormDistGroupBoxExt
        '
        Me.TableLayoutPanel_Plans.SetColumnSpan(Me.optFormDistGroupBoxExt, 3)
        Me.optFormDistGroupBoxExt.Controls.Add(Me.RadioButtonExt4)
        Me.optFormDistGroupBoxExt.Controls.Add(Me.rblAnnuity)
        Me.optFormDistGroupBoxExt.Controls.Add(Me.rblPartial)
        Me.optFormDistGroupBoxExt.Controls.Add(Me.rblTotal)
        Me.optFormDistGroupBoxExt.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblF4807CcBindingSource, "optFormDist", True))
        resources.ApplyResources(Me.optFormDistGroupBoxExt, "optFormDistGroupBoxExt")
        Me.optFormDistGroupBoxExt.Name = "optFormDistGroupBoxExt"
        Me.optFormDistGroupBoxExt.SelectedValue = Nothing
        Me.optFormDistGroupBoxExt.TabStop = False
        '
        'RadioButtonExt4
        '
        resources.ApplyResources(Me.RadioButtonExt4, "RadioButtonExt4")
        Me.RadioButtonExt4.Name = "RadioButtonExt4"
        Me.RadioButtonExt4.TabStop = True
        Me.RadioButtonExt4.UseVisualStyleBackColor = True
        Me.RadioButtonExt4.Value = "0"
        '
        'rblAnnuity
        '
        resources.ApplyResources(Me.rblAnnuity, "rblAnnuity")
        Me.rblAnnuity.Name = "rblAnnuity"
        Me.rblAnnuity.TabStop = True
        Me.rblAnnuity.UseVisualStyleBackColor = True
        Me.rblAnnuity.Value = "3"
        '
        'rblPartial
        '
        resources.ApplyResources(Me.rblPartial, "rblPartial")
        Me.rblPartial.Name = "rblPartial"
        Me.rblPartial.TabStop = True
        Me.rblPartial.UseVisualStyleBackColor = True
        Me.rblPartial.Value = "2"
        '
        'rblTotal
        '
        resources.ApplyResources(Me.rblTotal, "rblTotal")
        Me.rblTotal.Name = "rblTotal"
        Me.rblTotal.TabStop = True
        Me.rblTotal.UseVisualStyleBackColor = True
        Me.rblTotal.Value = "1"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Paid10NumericTextBox
        '
        Me.Paid10NumericTextBox.AllowNegatives = True
        Me.Paid10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid10", True))
        Me.Paid10NumericTextBox.DecimalPlaces = 2
        Me.Paid10NumericTextBox.DisplayAllDecimals = True
        Me.Paid10NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid10NumericTextBox, "Paid10NumericTextBox")
        Me.Paid10NumericTextBox.Name = "Paid10NumericTextBox"
        Me.Paid10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid10NumericTextBox.ShowNegativeColor = True
        Me.Paid10NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid11NumericTextBox
        '
        Me.Paid11NumericTextBox.AllowNegatives = True
        Me.Paid11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid11", True))
        Me.Paid11NumericTextBox.DecimalPlaces = 2
        Me.Paid11NumericTextBox.DisplayAllDecimals = True
        Me.Paid11NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid11NumericTextBox, "Paid11NumericTextBox")
        Me.Paid11NumericTextBox.Name = "Paid11NumericTextBox"
        Me.Paid11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid11NumericTextBox.ShowNegativeColor = True
        Me.Paid11NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid12NumericTextBox
        '
        Me.Paid12NumericTextBox.AllowNegatives = True
        Me.Paid12NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid12", True))
        Me.Paid12NumericTextBox.DecimalPlaces = 2
        Me.Paid12NumericTextBox.DisplayAllDecimals = True
        Me.Paid12NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid12NumericTextBox, "Paid12NumericTextBox")
        Me.Paid12NumericTextBox.Name = "Paid12NumericTextBox"
        Me.Paid12NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid12NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid12NumericTextBox.ShowNegativeColor = True
        Me.Paid12NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Paid13NumericTextBox
        '
        Me.Paid13NumericTextBox.AllowNegatives = True
        Me.Paid13NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Paid13", True))
        Me.Paid13NumericTextBox.DecimalPlaces = 2
        Me.Paid13NumericTextBox.DisplayAllDecimals = True
        Me.Paid13NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Paid13NumericTextBox, "Paid13NumericTextBox")
        Me.Paid13NumericTextBox.Name = "Paid13NumericTextBox"
        Me.Paid13NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Paid13NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Minus
        Me.Paid13NumericTextBox.ShowNegativeColor = True
        Me.Paid13NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'CollapsablePanel_PayeeInfo
        '
        Me.CollapsablePanel_PayeeInfo.AnimationRate = 20
        resources.ApplyResources(Me.CollapsablePanel_PayeeInfo, "CollapsablePanel_PayeeInfo")
        Me.CollapsablePanel_PayeeInfo.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel_PayeeInfo.Controls.Add(Me.TableLayoutPanel1)
        Me.CollapsablePanel_PayeeInfo.HeaderIndent = 0
        Me.CollapsablePanel_PayeeInfo.HeaderText = "Payee's Information"
        Me.CollapsablePanel_PayeeInfo.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel_PayeeInfo.HeadingBackgroundImage = Nothing
        Me.CollapsablePanel_PayeeInfo.HeadingBackgroundImageImageLayout = System.Windows.Forms.ImageLayout.Tile
        Me.CollapsablePanel_PayeeInfo.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel_PayeeInfo.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel_PayeeInfo.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel_PayeeInfo.IsCollapsed = False
        Me.CollapsablePanel_PayeeInfo.Name = "CollapsablePanel_PayeeInfo"
        Me.CollapsablePanel_PayeeInfo.ShowEffect = False
        Me.CollapsablePanel_PayeeInfo.ShowHelp = False
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeZipMaskedTextBox, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.SocialSecurityNoMaskedTextBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeCityTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeAddress2TextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeAddress1TextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.NameTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ControlNoTextBox, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeStateTextBox, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TypeOfBusinessComboBox, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BankAcctNumberTextBox1, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.F4807CAmendedCheckBox, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AmendedDateTextBox, 8, 0)
        Me.TableLayoutPanel1.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label10, 2)
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Name = "Label9"
        '
        'PayeeZipMaskedTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeZipMaskedTextBox, 2)
        Me.PayeeZipMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.PayeeZipMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "PayeeZip", True))
        resources.ApplyResources(Me.PayeeZipMaskedTextBox, "PayeeZipMaskedTextBox")
        Me.PayeeZipMaskedTextBox.Name = "PayeeZipMaskedTextBox"
        Me.PayeeZipMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'SocialSecurityNoMaskedTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SocialSecurityNoMaskedTextBox, 2)
        Me.SocialSecurityNoMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.SocialSecurityNoMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "SocialSecurityNo", True))
        resources.ApplyResources(Me.SocialSecurityNoMaskedTextBox, "SocialSecurityNoMaskedTextBox")
        Me.SocialSecurityNoMaskedTextBox.Name = "SocialSecurityNoMaskedTextBox"
        Me.SocialSecurityNoMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'PayeeCityTextBox
        '
        resources.ApplyResources(Me.PayeeCityTextBox, "PayeeCityTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeCityTextBox, 4)
        Me.PayeeCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "PayeeCity", True))
        Me.PayeeCityTextBox.Name = "PayeeCityTextBox"
        '
        'PayeeAddress2TextBox
        '
        resources.ApplyResources(Me.PayeeAddress2TextBox, "PayeeAddress2TextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeAddress2TextBox, 9)
        Me.PayeeAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "PayeeAddress2", True))
        Me.PayeeAddress2TextBox.Name = "PayeeAddress2TextBox"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'PayeeAddress1TextBox
        '
        resources.ApplyResources(Me.PayeeAddress1TextBox, "PayeeAddress1TextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeAddress1TextBox, 9)
        Me.PayeeAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "PayeeAddress1", True))
        Me.PayeeAddress1TextBox.Name = "PayeeAddress1TextBox"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'NameTextBox
        '
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.NameTextBox, 9)
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "Name", True))
        Me.NameTextBox.Name = "NameTextBox"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label29, 3)
        Me.Label29.Name = "Label29"
        '
        'ControlNoTextBox
        '
        resources.ApplyResources(Me.ControlNoTextBox, "ControlNoTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.ControlNoTextBox, 4)
        Me.ControlNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "ControlNumber", True))
        Me.ControlNoTextBox.Name = "ControlNoTextBox"
        Me.ControlNoTextBox.ReadOnly = True
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'PayeeStateTextBox
        '
        resources.ApplyResources(Me.PayeeStateTextBox, "PayeeStateTextBox")
        Me.PayeeStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "PayeeState", True))
        Me.PayeeStateTextBox.Name = "PayeeStateTextBox"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'TypeOfBusinessComboBox
        '
        resources.ApplyResources(Me.TypeOfBusinessComboBox, "TypeOfBusinessComboBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.TypeOfBusinessComboBox, 3)
        Me.TypeOfBusinessComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblF4807CcBindingSource, "TypeOfBusiness", True))
        Me.TypeOfBusinessComboBox.DataSource = Me.TblTypeOfBusinessBindingSource
        Me.TypeOfBusinessComboBox.DisplayMember = "TypeOfBusinessDesc"
        Me.TypeOfBusinessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeOfBusinessComboBox.FormattingEnabled = True
        Me.TypeOfBusinessComboBox.Name = "TypeOfBusinessComboBox"
        Me.TypeOfBusinessComboBox.ValueMember = "TypeOfBusinessID"
        '
        'TblTypeOfBusinessBindingSource
        '
        Me.TblTypeOfBusinessBindingSource.DataMember = "tblTypeOfBusiness"
        Me.TblTypeOfBusinessBindingSource.DataSource = Me.DsClientData
        '
        'BankAcctNumberTextBox1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.BankAcctNumberTextBox1, 2)
        Me.BankAcctNumberTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "BankAcctNumber", True))
        resources.ApplyResources(Me.BankAcctNumberTextBox1, "BankAcctNumberTextBox1")
        Me.BankAcctNumberTextBox1.Name = "BankAcctNumberTextBox1"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'F4807CAmendedCheckBox
        '
        Me.F4807CAmendedCheckBox.Checked = True
        Me.F4807CAmendedCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.F4807CAmendedCheckBox, "F4807CAmendedCheckBox")
        Me.F4807CAmendedCheckBox.Name = "F4807CAmendedCheckBox"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Name = "Label4"
        '
        'AmendedDateTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.AmendedDateTextBox, 2)
        Me.AmendedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4807CcBindingSource, "AmendedDate", True))
        resources.ApplyResources(Me.AmendedDateTextBox, "AmendedDateTextBox")
        Me.AmendedDateTextBox.Name = "AmendedDateTextBox"
        '
        'TblF4807CBindingSource
        '
        Me.TblF4807CBindingSource.DataMember = "tblF4807C"
        Me.TblF4807CBindingSource.DataSource = Me.DsClientData
        '
        'Panel_Bottom
        '
        resources.ApplyResources(Me.Panel_Bottom, "Panel_Bottom")
        Me.Panel_Bottom.Controls.Add(Me.btnPrint)
        Me.Panel_Bottom.Controls.Add(Me.btnDelete)
        Me.Panel_Bottom.Controls.Add(Me.btnSave)
        Me.Panel_Bottom.Controls.Add(Me.btnCancel)
        Me.Panel_Bottom.Name = "Panel_Bottom"
        '
        'btnPrint
        '
        resources.ApplyResources(Me.btnPrint, "btnPrint")
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabStop = False
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.btnSave.Name = "btnSave"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'CustomPanel3
        '
        Me.CustomPanel3.Controls.Add(Me.HeaderTextLabel)
        resources.ApplyResources(Me.CustomPanel3, "CustomPanel3")
        Me.CustomPanel3.Name = "CustomPanel3"
        '
        'HeaderTextLabel
        '
        resources.ApplyResources(Me.HeaderTextLabel, "HeaderTextLabel")
        Me.HeaderTextLabel.Name = "HeaderTextLabel"
        '
        'CEGerror
        '
        Me.CEGerror.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGerror.ContainerControl = Me
        '
        'TblF4807CcTableAdapter
        '
        Me.TblF4807CcTableAdapter.ClearBeforeFill = True
        '
        'TblF4807CTableAdapter
        '
        Me.TblF4807CTableAdapter.ClearBeforeFill = True
        '
        'frmF4807Cc
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel_Fill)
        Me.Controls.Add(Me.CustomPanel3)
        Me.Controls.Add(Me.Panel_Bottom)
        Me.Name = "frmF4807Cc"
        Me.Panel_Fill.ResumeLayout(False)
        Me.Panel_Fill.PerformLayout()
        Me.CollapsablePanel1.ResumeLayout(False)
        Me.CollapsablePanel1.PerformLayout()
        Me.TableLayoutPanel_Plans.ResumeLayout(False)
        Me.TableLayoutPanel_Plans.PerformLayout()
        Me.GroupBoxDistribCode.ResumeLayout(False)
        Me.GroupBoxDistribCode.PerformLayout()
        CType(Me.TblF4807CcBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.optPlanGroupBoxExt.ResumeLayout(False)
        Me.optPlanGroupBoxExt.PerformLayout()
        Me.optFormDistGroupBoxExt.ResumeLayout(False)
        Me.optFormDistGroupBoxExt.PerformLayout()
        Me.CollapsablePanel_PayeeInfo.ResumeLayout(False)
        Me.CollapsablePanel_PayeeInfo.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.TblTypeOfBusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblF4807CBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Bottom.ResumeLayout(False)
        Me.CustomPanel3.ResumeLayout(False)
        Me.CustomPanel3.PerformLayout()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CustomPanel3 As VALRENO.CustomPanel
    Friend WithEvents HeaderTextLabel As System.Windows.Forms.Label
    Friend WithEvents Panel_Fill As System.Windows.Forms.Panel
    Friend WithEvents Panel_Bottom As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents CollapsablePanel1 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents CollapsablePanel_PayeeInfo As VALRENO.Forms.CollapsablePanel
    Friend WithEvents TableLayoutPanel_Plans As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents optFormDistGroupBoxExt As VALRENO.Forms.GroupBoxExt
    Friend WithEvents optPlanGroupBoxExt As VALRENO.Forms.GroupBoxExt
    Friend WithEvents RadioButtonExt5 As VALRENO.Forms.RadioButtonExt
    Friend WithEvents rblPrivate As VALRENO.Forms.RadioButtonExt
    Friend WithEvents rblGovernment As VALRENO.Forms.RadioButtonExt
    Friend WithEvents RadioButtonExt4 As VALRENO.Forms.RadioButtonExt
    Friend WithEvents rblAnnuity As VALRENO.Forms.RadioButtonExt
    Friend WithEvents rblPartial As VALRENO.Forms.RadioButtonExt
    Friend WithEvents rblTotal As VALRENO.Forms.RadioButtonExt
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PayeeCityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PayeeAddress2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PayeeAddress1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ControlNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PayeeStateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents F4807CAmendedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents SocialSecurityNoMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents PayeeZipMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CEGerror As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents TblF4807CcBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF4807CcTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4807CcTableAdapter
    Friend WithEvents TypeOfBusinessComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TblTypeOfBusinessBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BankAcctNumberTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Paid9NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid8NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid7NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid6NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid5NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid4NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid3NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid2NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid1NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid14ENumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid14DNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid14CNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid14BNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid14ANumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid13NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid12NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Paid11NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents AmendedDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Paid10NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents rblNonQuad As VALRENO.Forms.RadioButtonExt
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TblF4807CBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF4807CTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4807CTableAdapter
    Friend WithEvents Paid14NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents GroupBoxDistribCode As VALRENO.Forms.GroupBoxExt
    Friend WithEvents RadioButtonExt9 As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optL As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optK As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optJ As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optI As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optH As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optG As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optF As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optE As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optD As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optC As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optB As VALRENO.Forms.RadioButtonExt
    Friend WithEvents optA As VALRENO.Forms.RadioButtonExt

End Class
