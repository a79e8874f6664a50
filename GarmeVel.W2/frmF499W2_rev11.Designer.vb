<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmF499W2_rev11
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF499W2_rev11))
        Me.CEGerror = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.HeaderTextLabel = New System.Windows.Forms.Label()
        Me.CollapsablePanel1 = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblLine1ControlNo = New System.Windows.Forms.Label()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.TblEmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.lblLine1City = New System.Windows.Forms.Label()
        Me.lblLine1Name = New System.Windows.Forms.Label()
        Me.lblLine1Address1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox()
        Me.Address1TextBox = New System.Windows.Forms.TextBox()
        Me.Address2TextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.F499R2W2ControlNumberTextBox = New System.Windows.Forms.TextBox()
        Me.TblF499R2W2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblLine1LastName1 = New System.Windows.Forms.Label()
        Me.LastFatherTextBox = New System.Windows.Forms.TextBox()
        Me.SocialSecurityNoMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.lblLine1Initial = New System.Windows.Forms.Label()
        Me.MiddleNameTextBox = New System.Windows.Forms.TextBox()
        Me.F499R2W2DatePenStart = New System.Windows.Forms.PictureBox()
        Me.F499R2W2DatePenStartMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.lblLine5 = New System.Windows.Forms.Label()
        Me.ZipCodeMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.lblLine1Zip = New System.Windows.Forms.Label()
        Me.lblLine1State = New System.Windows.Forms.Label()
        Me.lblLine1LastName2 = New System.Windows.Forms.Label()
        Me.lblLine3SSN = New System.Windows.Forms.Label()
        Me.LastMotherTextBox = New System.Windows.Forms.TextBox()
        Me.CollapsablePanel2 = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblLine6 = New System.Windows.Forms.Label()
        Me.NoTaxWithheldCheckBox = New System.Windows.Forms.CheckBox()
        Me.F499R2W2MedTaxWithheldNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2MedWagesTipsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2SocSecTaxWithheldNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2SocSecWagesNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.lblLine20 = New System.Windows.Forms.Label()
        Me.lblSSA = New System.Windows.Forms.Label()
        Me.lblLine13 = New System.Windows.Forms.Label()
        Me.lblLine12 = New System.Windows.Forms.Label()
        Me.lblLine11 = New System.Windows.Forms.Label()
        Me.lblLine10 = New System.Windows.Forms.Label()
        Me.lblHAC = New System.Windows.Forms.Label()
        Me.lblLine9 = New System.Windows.Forms.Label()
        Me.lblLine21 = New System.Windows.Forms.Label()
        Me.lblLine22 = New System.Windows.Forms.Label()
        Me.lblLine23 = New System.Windows.Forms.Label()
        Me.F499R2W2WagesNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2CommissionsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2AllowancesNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2TipsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.lblLine14 = New System.Windows.Forms.Label()
        Me.F499R2W2ReimbursedExpensesNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.lblLine15 = New System.Windows.Forms.Label()
        Me.F499R2W2TaxWithheldNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.lblLine16 = New System.Windows.Forms.Label()
        Me.F499R2W2RetirementFundNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.lblLine17 = New System.Windows.Forms.Label()
        Me.F499R2W2ContCODAPlansNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.lblLine18 = New System.Windows.Forms.Label()
        Me.lblLine24 = New System.Windows.Forms.Label()
        Me.F499R2W2SocSecTipsNumericTextBox1 = New VALRENO.Forms.NumericTextBox()
        Me.lblLine25 = New System.Windows.Forms.Label()
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.lblLine26 = New System.Windows.Forms.Label()
        Me.F499R2W2UncMedTaxTipsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2SalActNO324NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TotalWages = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2CostPensionAnnuityNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.lblLine7 = New System.Windows.Forms.Label()
        Me.F499R2W2HealthCoverageNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2ContributionsNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F499R2W2SaveDuplicateNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CustomPanel3 = New VALRENO.CustomPanel()
        Me.TblEmployeesTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblEmployeesTableAdapter()
        Me.TblF499R2W2TableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF499R2W2TableAdapter()
        Me.TblBasicInfoTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.CollapsablePanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.TblEmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF499R2W2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F499R2W2DatePenStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsablePanel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.CustomPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'CEGerror
        '
        Me.CEGerror.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGerror.ContainerControl = Me
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnDelete)
        Me.Panel2.Controls.Add(Me.btnSave)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.btnCancel)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'btnDelete
        '
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.btnSave.Name = "btnSave"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        resources.ApplyResources(Me.btnPrint, "btnPrint")
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'HeaderTextLabel
        '
        resources.ApplyResources(Me.HeaderTextLabel, "HeaderTextLabel")
        Me.HeaderTextLabel.Name = "HeaderTextLabel"
        '
        'CollapsablePanel1
        '
        Me.CollapsablePanel1.AnimationRate = 20
        resources.ApplyResources(Me.CollapsablePanel1, "CollapsablePanel1")
        Me.CollapsablePanel1.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel1.Controls.Add(Me.TableLayoutPanel1)
        Me.CollapsablePanel1.HeaderIndent = 0
        Me.CollapsablePanel1.HeaderText = "Basic Information"
        Me.CollapsablePanel1.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel1.HeadingBackgroundImage = Nothing
        Me.CollapsablePanel1.HeadingBackgroundImageImageLayout = System.Windows.Forms.ImageLayout.Tile
        Me.CollapsablePanel1.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel1.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel1.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel1.IsCollapsed = False
        Me.CollapsablePanel1.Name = "CollapsablePanel1"
        Me.CollapsablePanel1.ShowEffect = False
        Me.CollapsablePanel1.ShowHelp = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine1ControlNo, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.StateTextBox, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine1City, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine1Name, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine1Address1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FirstNameTextBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Address1TextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Address2TextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CityTextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.F499R2W2ControlNumberTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine1LastName1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LastFatherTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SocialSecurityNoMaskedTextBox, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine1Initial, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MiddleNameTextBox, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.F499R2W2DatePenStart, 9, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.F499R2W2DatePenStartMaskedTextBox, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine5, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ZipCodeMaskedTextBox, 8, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine1Zip, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine1State, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine1LastName2, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLine3SSN, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LastMotherTextBox, 6, 1)
        Me.TableLayoutPanel1.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'lblLine1ControlNo
        '
        resources.ApplyResources(Me.lblLine1ControlNo, "lblLine1ControlNo")
        Me.lblLine1ControlNo.Name = "lblLine1ControlNo"
        '
        'StateTextBox
        '
        Me.StateTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmployeesBindingSource, "State", True))
        resources.ApplyResources(Me.StateTextBox, "StateTextBox")
        Me.StateTextBox.Name = "StateTextBox"
        '
        'TblEmployeesBindingSource
        '
        Me.TblEmployeesBindingSource.DataMember = "tblEmployees"
        Me.TblEmployeesBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblLine1City
        '
        resources.ApplyResources(Me.lblLine1City, "lblLine1City")
        Me.lblLine1City.Name = "lblLine1City"
        '
        'lblLine1Name
        '
        resources.ApplyResources(Me.lblLine1Name, "lblLine1Name")
        Me.lblLine1Name.Name = "lblLine1Name"
        '
        'lblLine1Address1
        '
        resources.ApplyResources(Me.lblLine1Address1, "lblLine1Address1")
        Me.lblLine1Address1.Name = "lblLine1Address1"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'FirstNameTextBox
        '
        resources.ApplyResources(Me.FirstNameTextBox, "FirstNameTextBox")
        Me.FirstNameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.FirstNameTextBox, 3)
        Me.FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmployeesBindingSource, "FirstName", True))
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        '
        'Address1TextBox
        '
        resources.ApplyResources(Me.Address1TextBox, "Address1TextBox")
        Me.Address1TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.Address1TextBox, 8)
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmployeesBindingSource, "Address1", True))
        Me.Address1TextBox.Name = "Address1TextBox"
        '
        'Address2TextBox
        '
        resources.ApplyResources(Me.Address2TextBox, "Address2TextBox")
        Me.Address2TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.Address2TextBox, 8)
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmployeesBindingSource, "Address2", True))
        Me.Address2TextBox.Name = "Address2TextBox"
        '
        'CityTextBox
        '
        resources.ApplyResources(Me.CityTextBox, "CityTextBox")
        Me.CityTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.CityTextBox, 3)
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmployeesBindingSource, "City", True))
        Me.CityTextBox.Name = "CityTextBox"
        '
        'F499R2W2ControlNumberTextBox
        '
        resources.ApplyResources(Me.F499R2W2ControlNumberTextBox, "F499R2W2ControlNumberTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.F499R2W2ControlNumberTextBox, 3)
        Me.F499R2W2ControlNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2ControlNumber", True))
        Me.F499R2W2ControlNumberTextBox.Name = "F499R2W2ControlNumberTextBox"
        Me.F499R2W2ControlNumberTextBox.ReadOnly = True
        Me.F499R2W2ControlNumberTextBox.TabStop = False
        '
        'TblF499R2W2BindingSource
        '
        Me.TblF499R2W2BindingSource.DataMember = "tblF499R2W2"
        Me.TblF499R2W2BindingSource.DataSource = Me.DsClientData
        '
        'lblLine1LastName1
        '
        resources.ApplyResources(Me.lblLine1LastName1, "lblLine1LastName1")
        Me.lblLine1LastName1.Name = "lblLine1LastName1"
        '
        'LastFatherTextBox
        '
        resources.ApplyResources(Me.LastFatherTextBox, "LastFatherTextBox")
        Me.LastFatherTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.LastFatherTextBox, 3)
        Me.LastFatherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmployeesBindingSource, "LastFather", True))
        Me.LastFatherTextBox.Name = "LastFatherTextBox"
        '
        'SocialSecurityNoMaskedTextBox
        '
        resources.ApplyResources(Me.SocialSecurityNoMaskedTextBox, "SocialSecurityNoMaskedTextBox")
        Me.SocialSecurityNoMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmployeesBindingSource, "SocialSecurityNo", True))
        Me.SocialSecurityNoMaskedTextBox.MaximumSize = New System.Drawing.Size(65, 20)
        Me.SocialSecurityNoMaskedTextBox.MinimumSize = New System.Drawing.Size(65, 20)
        Me.SocialSecurityNoMaskedTextBox.Name = "SocialSecurityNoMaskedTextBox"
        Me.SocialSecurityNoMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'lblLine1Initial
        '
        resources.ApplyResources(Me.lblLine1Initial, "lblLine1Initial")
        Me.lblLine1Initial.Name = "lblLine1Initial"
        '
        'MiddleNameTextBox
        '
        resources.ApplyResources(Me.MiddleNameTextBox, "MiddleNameTextBox")
        Me.MiddleNameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MiddleNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmployeesBindingSource, "MiddleName", True))
        Me.MiddleNameTextBox.Name = "MiddleNameTextBox"
        '
        'F499R2W2DatePenStart
        '
        resources.ApplyResources(Me.F499R2W2DatePenStart, "F499R2W2DatePenStart")
        Me.F499R2W2DatePenStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.F499R2W2DatePenStart.ErrorImage = My.Resources.Resources.ac0047_24
        Me.F499R2W2DatePenStart.Image = My.Resources.Resources.ac0047_24
        Me.F499R2W2DatePenStart.InitialImage = My.Resources.Resources.ac0047_24
        Me.F499R2W2DatePenStart.Name = "F499R2W2DatePenStart"
        Me.F499R2W2DatePenStart.TabStop = False
        '
        'F499R2W2DatePenStartMaskedTextBox
        '
        resources.ApplyResources(Me.F499R2W2DatePenStartMaskedTextBox, "F499R2W2DatePenStartMaskedTextBox")
        Me.F499R2W2DatePenStartMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.F499R2W2DatePenStartMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2DatePenStart", True))
        Me.F499R2W2DatePenStartMaskedTextBox.Name = "F499R2W2DatePenStartMaskedTextBox"
        Me.F499R2W2DatePenStartMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.F499R2W2DatePenStartMaskedTextBox.ValidatingType = GetType(Date)
        '
        'lblLine5
        '
        resources.ApplyResources(Me.lblLine5, "lblLine5")
        Me.lblLine5.Name = "lblLine5"
        '
        'ZipCodeMaskedTextBox
        '
        resources.ApplyResources(Me.ZipCodeMaskedTextBox, "ZipCodeMaskedTextBox")
        Me.ZipCodeMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmployeesBindingSource, "ZipCode", True))
        Me.ZipCodeMaskedTextBox.Name = "ZipCodeMaskedTextBox"
        Me.ZipCodeMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'lblLine1Zip
        '
        resources.ApplyResources(Me.lblLine1Zip, "lblLine1Zip")
        Me.lblLine1Zip.Name = "lblLine1Zip"
        '
        'lblLine1State
        '
        resources.ApplyResources(Me.lblLine1State, "lblLine1State")
        Me.lblLine1State.Name = "lblLine1State"
        '
        'lblLine1LastName2
        '
        resources.ApplyResources(Me.lblLine1LastName2, "lblLine1LastName2")
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblLine1LastName2, 2)
        Me.lblLine1LastName2.Name = "lblLine1LastName2"
        '
        'lblLine3SSN
        '
        resources.ApplyResources(Me.lblLine3SSN, "lblLine3SSN")
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblLine3SSN, 2)
        Me.lblLine3SSN.Name = "lblLine3SSN"
        '
        'LastMotherTextBox
        '
        resources.ApplyResources(Me.LastMotherTextBox, "LastMotherTextBox")
        Me.LastMotherTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.LastMotherTextBox, 3)
        Me.LastMotherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmployeesBindingSource, "LastMother", True))
        Me.LastMotherTextBox.Name = "LastMotherTextBox"
        '
        'CollapsablePanel2
        '
        Me.CollapsablePanel2.AnimationRate = 20
        resources.ApplyResources(Me.CollapsablePanel2, "CollapsablePanel2")
        Me.CollapsablePanel2.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel2.Controls.Add(Me.TableLayoutPanel2)
        Me.CollapsablePanel2.HeaderIndent = 0
        Me.CollapsablePanel2.HeaderText = "Withholding Statement Information"
        Me.CollapsablePanel2.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel2.HeadingBackgroundImage = Nothing
        Me.CollapsablePanel2.HeadingBackgroundImageImageLayout = System.Windows.Forms.ImageLayout.Tile
        Me.CollapsablePanel2.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel2.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel2.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel2.IsCollapsed = False
        Me.CollapsablePanel2.Name = "CollapsablePanel2"
        Me.CollapsablePanel2.ShowEffect = False
        Me.CollapsablePanel2.ShowHelp = True
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine6, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NoTaxWithheldCheckBox, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2MedTaxWithheldNumericTextBox, 4, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2MedWagesTipsNumericTextBox, 4, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2SocSecTaxWithheldNumericTextBox, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2SocSecWagesNumericTextBox, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine20, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSSA, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine13, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine12, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine11, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine10, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.lblHAC, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine9, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine21, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine22, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine23, 4, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2WagesNumericTextBox, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2CommissionsNumericTextBox, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2AllowancesNumericTextBox, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2TipsNumericTextBox, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine14, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2ReimbursedExpensesNumericTextBox, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine15, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2TaxWithheldNumericTextBox, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine16, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2RetirementFundNumericTextBox, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine17, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2ContCODAPlansNumericTextBox, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine18, 2, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine24, 6, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2SocSecTipsNumericTextBox1, 6, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine25, 6, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2UncSocSecTaxTipsNumericTextBox, 6, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine26, 6, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2UncMedTaxTipsNumericTextBox, 6, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2SalActNO324NumericTextBox, 2, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.TotalWages, 0, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2CostPensionAnnuityNumericTextBox, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine7, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2HealthCoverageNumericTextBox, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2ContributionsNumericTextBox, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F499R2W2SaveDuplicateNumericTextBox, 2, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 2, 15)
        Me.TableLayoutPanel2.MaximumSize = New System.Drawing.Size(650, 425)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'lblLine6
        '
        resources.ApplyResources(Me.lblLine6, "lblLine6")
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblLine6, 2)
        Me.lblLine6.Name = "lblLine6"
        '
        'NoTaxWithheldCheckBox
        '
        Me.NoTaxWithheldCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF499R2W2BindingSource, "NoTaxWithheld", True))
        resources.ApplyResources(Me.NoTaxWithheldCheckBox, "NoTaxWithheldCheckBox")
        Me.NoTaxWithheldCheckBox.Name = "NoTaxWithheldCheckBox"
        Me.NoTaxWithheldCheckBox.UseVisualStyleBackColor = True
        '
        'F499R2W2MedTaxWithheldNumericTextBox
        '
        Me.F499R2W2MedTaxWithheldNumericTextBox.AcceptsReturn = True
        Me.F499R2W2MedTaxWithheldNumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F499R2W2MedTaxWithheldNumericTextBox, "F499R2W2MedTaxWithheldNumericTextBox")
        Me.F499R2W2MedTaxWithheldNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2MedTaxWithheld", True))
        Me.F499R2W2MedTaxWithheldNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2MedTaxWithheldNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2MedTaxWithheldNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F499R2W2MedTaxWithheldNumericTextBox.Name = "F499R2W2MedTaxWithheldNumericTextBox"
        Me.F499R2W2MedTaxWithheldNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2MedTaxWithheldNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2MedTaxWithheldNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2MedTaxWithheldNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2MedWagesTipsNumericTextBox
        '
        Me.F499R2W2MedWagesTipsNumericTextBox.AllowNegatives = False
        Me.F499R2W2MedWagesTipsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2MedWagesTips", True))
        Me.F499R2W2MedWagesTipsNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2MedWagesTipsNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2MedWagesTipsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2MedWagesTipsNumericTextBox, "F499R2W2MedWagesTipsNumericTextBox")
        Me.F499R2W2MedWagesTipsNumericTextBox.Name = "F499R2W2MedWagesTipsNumericTextBox"
        Me.F499R2W2MedWagesTipsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2MedWagesTipsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2MedWagesTipsNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2MedWagesTipsNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2SocSecTaxWithheldNumericTextBox
        '
        Me.F499R2W2SocSecTaxWithheldNumericTextBox.AllowNegatives = False
        Me.F499R2W2SocSecTaxWithheldNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2SocSecTaxWithheld", True))
        Me.F499R2W2SocSecTaxWithheldNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2SocSecTaxWithheldNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2SocSecTaxWithheldNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2SocSecTaxWithheldNumericTextBox, "F499R2W2SocSecTaxWithheldNumericTextBox")
        Me.F499R2W2SocSecTaxWithheldNumericTextBox.Name = "F499R2W2SocSecTaxWithheldNumericTextBox"
        Me.F499R2W2SocSecTaxWithheldNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2SocSecTaxWithheldNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2SocSecTaxWithheldNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2SocSecTaxWithheldNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2SocSecWagesNumericTextBox
        '
        Me.F499R2W2SocSecWagesNumericTextBox.AllowNegatives = False
        Me.F499R2W2SocSecWagesNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2SocSecWages", True))
        Me.F499R2W2SocSecWagesNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2SocSecWagesNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2SocSecWagesNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2SocSecWagesNumericTextBox, "F499R2W2SocSecWagesNumericTextBox")
        Me.F499R2W2SocSecWagesNumericTextBox.Name = "F499R2W2SocSecWagesNumericTextBox"
        Me.F499R2W2SocSecWagesNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2SocSecWagesNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2SocSecWagesNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2SocSecWagesNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'lblLine20
        '
        resources.ApplyResources(Me.lblLine20, "lblLine20")
        Me.lblLine20.Name = "lblLine20"
        '
        'lblSSA
        '
        resources.ApplyResources(Me.lblSSA, "lblSSA")
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblSSA, 3)
        Me.lblSSA.Name = "lblSSA"
        '
        'lblLine13
        '
        resources.ApplyResources(Me.lblLine13, "lblLine13")
        Me.lblLine13.Name = "lblLine13"
        '
        'lblLine12
        '
        resources.ApplyResources(Me.lblLine12, "lblLine12")
        Me.lblLine12.Name = "lblLine12"
        '
        'lblLine11
        '
        resources.ApplyResources(Me.lblLine11, "lblLine11")
        Me.lblLine11.Name = "lblLine11"
        '
        'lblLine10
        '
        resources.ApplyResources(Me.lblLine10, "lblLine10")
        Me.lblLine10.Name = "lblLine10"
        '
        'lblHAC
        '
        resources.ApplyResources(Me.lblHAC, "lblHAC")
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblHAC, 3)
        Me.lblHAC.Name = "lblHAC"
        '
        'lblLine9
        '
        resources.ApplyResources(Me.lblLine9, "lblLine9")
        Me.lblLine9.Name = "lblLine9"
        '
        'lblLine21
        '
        resources.ApplyResources(Me.lblLine21, "lblLine21")
        Me.lblLine21.Name = "lblLine21"
        '
        'lblLine22
        '
        resources.ApplyResources(Me.lblLine22, "lblLine22")
        Me.lblLine22.Name = "lblLine22"
        '
        'lblLine23
        '
        resources.ApplyResources(Me.lblLine23, "lblLine23")
        Me.lblLine23.Name = "lblLine23"
        '
        'F499R2W2WagesNumericTextBox
        '
        Me.F499R2W2WagesNumericTextBox.AllowNegatives = False
        Me.F499R2W2WagesNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2Wages", True))
        Me.F499R2W2WagesNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2WagesNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2WagesNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2WagesNumericTextBox, "F499R2W2WagesNumericTextBox")
        Me.F499R2W2WagesNumericTextBox.Name = "F499R2W2WagesNumericTextBox"
        Me.F499R2W2WagesNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2WagesNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2WagesNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2WagesNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2CommissionsNumericTextBox
        '
        Me.F499R2W2CommissionsNumericTextBox.AllowNegatives = False
        Me.F499R2W2CommissionsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2Commissions", True))
        Me.F499R2W2CommissionsNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2CommissionsNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2CommissionsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2CommissionsNumericTextBox, "F499R2W2CommissionsNumericTextBox")
        Me.F499R2W2CommissionsNumericTextBox.Name = "F499R2W2CommissionsNumericTextBox"
        Me.F499R2W2CommissionsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2CommissionsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2CommissionsNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2CommissionsNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2AllowancesNumericTextBox
        '
        Me.F499R2W2AllowancesNumericTextBox.AllowNegatives = False
        Me.F499R2W2AllowancesNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2Allowances", True))
        Me.F499R2W2AllowancesNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2AllowancesNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2AllowancesNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2AllowancesNumericTextBox, "F499R2W2AllowancesNumericTextBox")
        Me.F499R2W2AllowancesNumericTextBox.Name = "F499R2W2AllowancesNumericTextBox"
        Me.F499R2W2AllowancesNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2AllowancesNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2AllowancesNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2AllowancesNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2TipsNumericTextBox
        '
        Me.F499R2W2TipsNumericTextBox.AllowNegatives = False
        Me.F499R2W2TipsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2Tips", True))
        Me.F499R2W2TipsNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2TipsNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2TipsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2TipsNumericTextBox, "F499R2W2TipsNumericTextBox")
        Me.F499R2W2TipsNumericTextBox.Name = "F499R2W2TipsNumericTextBox"
        Me.F499R2W2TipsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2TipsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2TipsNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2TipsNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'lblLine14
        '
        resources.ApplyResources(Me.lblLine14, "lblLine14")
        Me.lblLine14.Name = "lblLine14"
        '
        'F499R2W2ReimbursedExpensesNumericTextBox
        '
        Me.F499R2W2ReimbursedExpensesNumericTextBox.AllowNegatives = False
        Me.F499R2W2ReimbursedExpensesNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2ReimbursedExpenses", True))
        Me.F499R2W2ReimbursedExpensesNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2ReimbursedExpensesNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2ReimbursedExpensesNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2ReimbursedExpensesNumericTextBox, "F499R2W2ReimbursedExpensesNumericTextBox")
        Me.F499R2W2ReimbursedExpensesNumericTextBox.Name = "F499R2W2ReimbursedExpensesNumericTextBox"
        Me.F499R2W2ReimbursedExpensesNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2ReimbursedExpensesNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2ReimbursedExpensesNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2ReimbursedExpensesNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'lblLine15
        '
        resources.ApplyResources(Me.lblLine15, "lblLine15")
        Me.lblLine15.Name = "lblLine15"
        '
        'F499R2W2TaxWithheldNumericTextBox
        '
        Me.F499R2W2TaxWithheldNumericTextBox.AllowNegatives = False
        Me.F499R2W2TaxWithheldNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2TaxWithheld", True))
        Me.F499R2W2TaxWithheldNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2TaxWithheldNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2TaxWithheldNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2TaxWithheldNumericTextBox, "F499R2W2TaxWithheldNumericTextBox")
        Me.F499R2W2TaxWithheldNumericTextBox.Name = "F499R2W2TaxWithheldNumericTextBox"
        Me.F499R2W2TaxWithheldNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2TaxWithheldNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2TaxWithheldNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2TaxWithheldNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'lblLine16
        '
        resources.ApplyResources(Me.lblLine16, "lblLine16")
        Me.lblLine16.Name = "lblLine16"
        '
        'F499R2W2RetirementFundNumericTextBox
        '
        Me.F499R2W2RetirementFundNumericTextBox.AllowNegatives = False
        Me.F499R2W2RetirementFundNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2RetirementFund", True))
        Me.F499R2W2RetirementFundNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2RetirementFundNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2RetirementFundNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2RetirementFundNumericTextBox, "F499R2W2RetirementFundNumericTextBox")
        Me.F499R2W2RetirementFundNumericTextBox.Name = "F499R2W2RetirementFundNumericTextBox"
        Me.F499R2W2RetirementFundNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2RetirementFundNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2RetirementFundNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2RetirementFundNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'lblLine17
        '
        resources.ApplyResources(Me.lblLine17, "lblLine17")
        Me.lblLine17.Name = "lblLine17"
        '
        'F499R2W2ContCODAPlansNumericTextBox
        '
        Me.F499R2W2ContCODAPlansNumericTextBox.AllowNegatives = False
        Me.F499R2W2ContCODAPlansNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2ContCODAPlans", True))
        Me.F499R2W2ContCODAPlansNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2ContCODAPlansNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2ContCODAPlansNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2ContCODAPlansNumericTextBox, "F499R2W2ContCODAPlansNumericTextBox")
        Me.F499R2W2ContCODAPlansNumericTextBox.Name = "F499R2W2ContCODAPlansNumericTextBox"
        Me.F499R2W2ContCODAPlansNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2ContCODAPlansNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2ContCODAPlansNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2ContCODAPlansNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'lblLine18
        '
        resources.ApplyResources(Me.lblLine18, "lblLine18")
        Me.lblLine18.Name = "lblLine18"
        '
        'lblLine24
        '
        resources.ApplyResources(Me.lblLine24, "lblLine24")
        Me.lblLine24.Name = "lblLine24"
        '
        'F499R2W2SocSecTipsNumericTextBox1
        '
        Me.F499R2W2SocSecTipsNumericTextBox1.AllowNegatives = False
        Me.F499R2W2SocSecTipsNumericTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2SocSecTips", True))
        Me.F499R2W2SocSecTipsNumericTextBox1.DecimalPlaces = 2
        Me.F499R2W2SocSecTipsNumericTextBox1.DisplayAllDecimals = True
        Me.F499R2W2SocSecTipsNumericTextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2SocSecTipsNumericTextBox1, "F499R2W2SocSecTipsNumericTextBox1")
        Me.F499R2W2SocSecTipsNumericTextBox1.Name = "F499R2W2SocSecTipsNumericTextBox1"
        Me.F499R2W2SocSecTipsNumericTextBox1.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2SocSecTipsNumericTextBox1.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2SocSecTipsNumericTextBox1.ShowNegativeColor = True
        Me.F499R2W2SocSecTipsNumericTextBox1.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'lblLine25
        '
        resources.ApplyResources(Me.lblLine25, "lblLine25")
        Me.lblLine25.Name = "lblLine25"
        '
        'F499R2W2UncSocSecTaxTipsNumericTextBox
        '
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox.AllowNegatives = False
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2UncSocSecTaxTips", True))
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2UncSocSecTaxTipsNumericTextBox, "F499R2W2UncSocSecTaxTipsNumericTextBox")
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox.Name = "F499R2W2UncSocSecTaxTipsNumericTextBox"
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2UncSocSecTaxTipsNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'lblLine26
        '
        resources.ApplyResources(Me.lblLine26, "lblLine26")
        Me.lblLine26.Name = "lblLine26"
        '
        'F499R2W2UncMedTaxTipsNumericTextBox
        '
        Me.F499R2W2UncMedTaxTipsNumericTextBox.AllowNegatives = False
        Me.F499R2W2UncMedTaxTipsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2UncMedTaxTips", True))
        Me.F499R2W2UncMedTaxTipsNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2UncMedTaxTipsNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2UncMedTaxTipsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2UncMedTaxTipsNumericTextBox, "F499R2W2UncMedTaxTipsNumericTextBox")
        Me.F499R2W2UncMedTaxTipsNumericTextBox.Name = "F499R2W2UncMedTaxTipsNumericTextBox"
        Me.F499R2W2UncMedTaxTipsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2UncMedTaxTipsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2UncMedTaxTipsNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2UncMedTaxTipsNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2SalActNO324NumericTextBox
        '
        Me.F499R2W2SalActNO324NumericTextBox.AllowNegatives = False
        Me.F499R2W2SalActNO324NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2SalActNO324", True))
        Me.F499R2W2SalActNO324NumericTextBox.DecimalPlaces = 2
        Me.F499R2W2SalActNO324NumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2SalActNO324NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2SalActNO324NumericTextBox, "F499R2W2SalActNO324NumericTextBox")
        Me.F499R2W2SalActNO324NumericTextBox.Name = "F499R2W2SalActNO324NumericTextBox"
        Me.F499R2W2SalActNO324NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2SalActNO324NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2SalActNO324NumericTextBox.ShowNegativeColor = True
        Me.F499R2W2SalActNO324NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'TotalWages
        '
        Me.TotalWages.AllowNegatives = True
        Me.TotalWages.DecimalPlaces = 2
        Me.TotalWages.DisplayAllDecimals = True
        Me.TotalWages.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TotalWages, "TotalWages")
        Me.TotalWages.Name = "TotalWages"
        Me.TotalWages.NegativeColor = System.Drawing.Color.Red
        Me.TotalWages.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.TotalWages.ReadOnly = True
        Me.TotalWages.ShowNegativeColor = True
        Me.TotalWages.TabStop = False
        Me.TotalWages.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2CostPensionAnnuityNumericTextBox
        '
        Me.F499R2W2CostPensionAnnuityNumericTextBox.AllowNegatives = False
        Me.F499R2W2CostPensionAnnuityNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2CostPensionAnnuity", True))
        Me.F499R2W2CostPensionAnnuityNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2CostPensionAnnuityNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2CostPensionAnnuityNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2CostPensionAnnuityNumericTextBox, "F499R2W2CostPensionAnnuityNumericTextBox")
        Me.F499R2W2CostPensionAnnuityNumericTextBox.Name = "F499R2W2CostPensionAnnuityNumericTextBox"
        Me.F499R2W2CostPensionAnnuityNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2CostPensionAnnuityNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2CostPensionAnnuityNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2CostPensionAnnuityNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'lblLine7
        '
        resources.ApplyResources(Me.lblLine7, "lblLine7")
        Me.lblLine7.Name = "lblLine7"
        '
        'F499R2W2HealthCoverageNumericTextBox
        '
        Me.F499R2W2HealthCoverageNumericTextBox.AllowNegatives = False
        Me.F499R2W2HealthCoverageNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2HealthCoverage", True))
        Me.F499R2W2HealthCoverageNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2HealthCoverageNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2HealthCoverageNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2HealthCoverageNumericTextBox, "F499R2W2HealthCoverageNumericTextBox")
        Me.F499R2W2HealthCoverageNumericTextBox.Name = "F499R2W2HealthCoverageNumericTextBox"
        Me.F499R2W2HealthCoverageNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2HealthCoverageNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2HealthCoverageNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2HealthCoverageNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2ContributionsNumericTextBox
        '
        Me.F499R2W2ContributionsNumericTextBox.AllowNegatives = False
        Me.F499R2W2ContributionsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2Contributions", True))
        Me.F499R2W2ContributionsNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2ContributionsNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2ContributionsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2ContributionsNumericTextBox, "F499R2W2ContributionsNumericTextBox")
        Me.F499R2W2ContributionsNumericTextBox.Name = "F499R2W2ContributionsNumericTextBox"
        Me.F499R2W2ContributionsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2ContributionsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2ContributionsNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2ContributionsNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2SaveDuplicateNumericTextBox
        '
        Me.F499R2W2SaveDuplicateNumericTextBox.AllowNegatives = False
        Me.F499R2W2SaveDuplicateNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF499R2W2BindingSource, "F499R2W2SaveDuplicate", True))
        Me.F499R2W2SaveDuplicateNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2SaveDuplicateNumericTextBox.DisplayAllDecimals = True
        Me.F499R2W2SaveDuplicateNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F499R2W2SaveDuplicateNumericTextBox, "F499R2W2SaveDuplicateNumericTextBox")
        Me.F499R2W2SaveDuplicateNumericTextBox.Name = "F499R2W2SaveDuplicateNumericTextBox"
        Me.F499R2W2SaveDuplicateNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2SaveDuplicateNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F499R2W2SaveDuplicateNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2SaveDuplicateNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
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
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.CollapsablePanel2)
        Me.Panel1.Controls.Add(Me.CollapsablePanel1)
        Me.Panel1.Controls.Add(Me.CustomPanel3)
        Me.Panel1.Name = "Panel1"
        '
        'CustomPanel3
        '
        Me.CustomPanel3.BackColor = System.Drawing.SystemColors.Control
        Me.CustomPanel3.Controls.Add(Me.HeaderTextLabel)
        resources.ApplyResources(Me.CustomPanel3, "CustomPanel3")
        Me.CustomPanel3.Name = "CustomPanel3"
        '
        'TblEmployeesTableAdapter
        '
        Me.TblEmployeesTableAdapter.ClearBeforeFill = True
        '
        'TblF499R2W2TableAdapter
        '
        Me.TblF499R2W2TableAdapter.ClearBeforeFill = True
        '
        'TblBasicInfoTableAdapter
        '
        Me.TblBasicInfoTableAdapter.ClearBeforeFill = True
        '
        'frmF499W2_rev11
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "frmF499W2_rev11"
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.CollapsablePanel1.ResumeLayout(False)
        Me.CollapsablePanel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.TblEmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblF499R2W2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F499R2W2DatePenStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsablePanel2.ResumeLayout(False)
        Me.CollapsablePanel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.CustomPanel3.ResumeLayout(False)
        Me.CustomPanel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblEmployeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblEmployeesTableAdapter As GarmeVel.dsClientDataTableAdapters.tblEmployeesTableAdapter
    Friend WithEvents TblF499R2W2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF499R2W2TableAdapter As GarmeVel.dsClientDataTableAdapters.tblF499R2W2TableAdapter
    Friend WithEvents CEGerror As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CollapsablePanel2 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents CollapsablePanel1 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblLine1ControlNo As System.Windows.Forms.Label
    Friend WithEvents lblLine1City As System.Windows.Forms.Label
    Friend WithEvents lblLine1Name As System.Windows.Forms.Label
    Friend WithEvents lblLine1Address1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F499R2W2ControlNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblLine1LastName1 As System.Windows.Forms.Label
    Friend WithEvents LastFatherTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityNoMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblLine1Initial As System.Windows.Forms.Label
    Friend WithEvents MiddleNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F499R2W2DatePenStart As System.Windows.Forms.PictureBox
    Friend WithEvents F499R2W2DatePenStartMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblLine5 As System.Windows.Forms.Label
    Friend WithEvents ZipCodeMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblLine1Zip As System.Windows.Forms.Label
    Friend WithEvents lblLine1State As System.Windows.Forms.Label
    Friend WithEvents lblLine1LastName2 As System.Windows.Forms.Label
    Friend WithEvents lblLine3SSN As System.Windows.Forms.Label
    Friend WithEvents LastMotherTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderTextLabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblLine6 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2MedTaxWithheldNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2MedWagesTipsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2SocSecTaxWithheldNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2SocSecWagesNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents lblLine20 As System.Windows.Forms.Label
    Friend WithEvents lblSSA As System.Windows.Forms.Label
    Friend WithEvents lblLine13 As System.Windows.Forms.Label
    Friend WithEvents lblLine12 As System.Windows.Forms.Label
    Friend WithEvents lblLine11 As System.Windows.Forms.Label
    Friend WithEvents lblLine10 As System.Windows.Forms.Label
    Friend WithEvents lblHAC As System.Windows.Forms.Label
    Friend WithEvents lblLine9 As System.Windows.Forms.Label
    Friend WithEvents lblLine21 As System.Windows.Forms.Label
    Friend WithEvents lblLine22 As System.Windows.Forms.Label
    Friend WithEvents lblLine23 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2WagesNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2CommissionsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2AllowancesNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2TipsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents lblLine14 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2ReimbursedExpensesNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents lblLine15 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2TaxWithheldNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents lblLine16 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2RetirementFundNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents lblLine17 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2ContCODAPlansNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents lblLine18 As System.Windows.Forms.Label
    Friend WithEvents lblLine24 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2SocSecTipsNumericTextBox1 As VALRENO.Forms.NumericTextBox
    Friend WithEvents lblLine25 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2UncSocSecTaxTipsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents lblLine26 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2UncMedTaxTipsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2CostPensionAnnuityNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2SalActNO324NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents TotalWages As VALRENO.Forms.NumericTextBox
    Friend WithEvents TblBasicInfoTableAdapter As GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter
    Friend WithEvents lblLine7 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2HealthCoverageNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2ContributionsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2SaveDuplicateNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents CustomPanel3 As VALRENO.CustomPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NoTaxWithheldCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox

End Class
