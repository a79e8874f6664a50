<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmF4806A_v11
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF4806A_v11))
        Me.TblF4806XBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData
        Me.TblPayeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPayeesAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CEGerror = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CustomPanel3 = New VALRENO.CustomPanel
        Me.HeaderTextLabel = New System.Windows.Forms.Label
        Me.CollapsablePanel1 = New VALRENO.Forms.CollapsablePanel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.btnBanckAcc = New System.Windows.Forms.Button
        Me.AcctNumberComboBox = New System.Windows.Forms.ComboBox
        Me.LBANK = New System.Windows.Forms.Label
        Me.BankAnswerCheckBox = New System.Windows.Forms.CheckBox
        Me.PayeeZipTextBox = New System.Windows.Forms.MaskedTextBox
        Me.LCITY = New System.Windows.Forms.Label
        Me.PayeeCityTextBox = New System.Windows.Forms.TextBox
        Me.PayeeAddress2TextBox = New System.Windows.Forms.TextBox
        Me.LADDRESS = New System.Windows.Forms.Label
        Me.PayeeAddress1TextBox = New System.Windows.Forms.TextBox
        Me.LNAME = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.LSSN = New System.Windows.Forms.Label
        Me.LZIP = New System.Windows.Forms.Label
        Me.PayeeStateTextBox = New System.Windows.Forms.TextBox
        Me.LSTATE = New System.Windows.Forms.Label
        Me.F4806XAmendedCheckBox = New System.Windows.Forms.CheckBox
        Me.LAmended = New System.Windows.Forms.Label
        Me.F4806XDuplicateCheckBox = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.SocialSecurityNoTextBox = New System.Windows.Forms.MaskedTextBox
        Me.ControlNumberTextBox = New System.Windows.Forms.TextBox
        Me.LCONTROL = New System.Windows.Forms.Label
        Me.CollapsablePanel2 = New VALRENO.Forms.CollapsablePanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.L1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.L2 = New System.Windows.Forms.Label
        Me.L3 = New System.Windows.Forms.Label
        Me.L4 = New System.Windows.Forms.Label
        Me.L5 = New System.Windows.Forms.Label
        Me.L6 = New System.Windows.Forms.Label
        Me.L7 = New System.Windows.Forms.Label
        Me.L8 = New System.Windows.Forms.Label
        Me.F4806Paid01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806Paid02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806Paid03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806Paid04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806Paid05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806Paid06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806Paid07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806Paid08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.L9 = New System.Windows.Forms.Label
        Me.F4806Paid09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TblPayeesTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblPayeesTableAdapter
        Me.TblPayeesAcctsTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblPayeesAcctsTableAdapter
        Me.TblF4806XTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4806XTableAdapter
        CType(Me.TblF4806XBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPayeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPayeesAcctsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel3.SuspendLayout()
        Me.CollapsablePanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.CollapsablePanel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblF4806XBindingSource
        '
        Me.TblF4806XBindingSource.DataMember = "tblF4806X"
        Me.TblF4806XBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPayeesBindingSource
        '
        Me.TblPayeesBindingSource.DataMember = "tblPayees"
        Me.TblPayeesBindingSource.DataSource = Me.DsClientData
        '
        'TblPayeesAcctsBindingSource
        '
        Me.TblPayeesAcctsBindingSource.DataMember = "tblPayeesAccts"
        Me.TblPayeesAcctsBindingSource.DataSource = Me.DsClientData
        '
        'CEGerror
        '
        Me.CEGerror.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGerror.ContainerControl = Me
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
        'CollapsablePanel1
        '
        Me.CollapsablePanel1.AnimationRate = 20
        Me.CollapsablePanel1.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel1.Controls.Add(Me.TableLayoutPanel1)
        Me.CollapsablePanel1.Controls.Add(Me.BankAnswerCheckBox)
        resources.ApplyResources(Me.CollapsablePanel1, "CollapsablePanel1")
        Me.CollapsablePanel1.HeaderIndent = 0
        Me.CollapsablePanel1.HeaderText = "PAYEE'S INFORMATION"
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
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeZipTextBox, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LCITY, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeCityTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeAddress2TextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LADDRESS, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeAddress1TextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LNAME, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.NameTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LSSN, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LZIP, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeStateTextBox, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LSTATE, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.F4806XAmendedCheckBox, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LAmended, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.F4806XDuplicateCheckBox, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SocialSecurityNoTextBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ControlNumberTextBox, 7, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LCONTROL, 5, 6)
        Me.TableLayoutPanel1.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.btnBanckAcc, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.AcctNumberComboBox, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LBANK, 0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'btnBanckAcc
        '
        Me.btnBanckAcc.Image = My.Resources.Resources.ZoomHS
        resources.ApplyResources(Me.btnBanckAcc, "btnBanckAcc")
        Me.btnBanckAcc.Name = "btnBanckAcc"
        Me.btnBanckAcc.UseVisualStyleBackColor = True
        '
        'AcctNumberComboBox
        '
        Me.AcctNumberComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AcctNumberComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.AcctNumberComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblF4806XBindingSource, "BanckAccountID", True))
        Me.AcctNumberComboBox.DataSource = Me.TblPayeesAcctsBindingSource
        Me.AcctNumberComboBox.DisplayMember = "AcctNumber"
        Me.AcctNumberComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AcctNumberComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.AcctNumberComboBox, "AcctNumberComboBox")
        Me.AcctNumberComboBox.Name = "AcctNumberComboBox"
        Me.AcctNumberComboBox.ValueMember = "AcctID"
        '
        'LBANK
        '
        resources.ApplyResources(Me.LBANK, "LBANK")
        Me.LBANK.Name = "LBANK"
        '
        'BankAnswerCheckBox
        '
        Me.BankAnswerCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806XBindingSource, "BankAnswer", True))
        resources.ApplyResources(Me.BankAnswerCheckBox, "BankAnswerCheckBox")
        Me.BankAnswerCheckBox.Name = "BankAnswerCheckBox"
        Me.BankAnswerCheckBox.UseVisualStyleBackColor = True
        '
        'PayeeZipTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeZipTextBox, 2)
        Me.PayeeZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPayeesBindingSource, "PayeeZip", True))
        resources.ApplyResources(Me.PayeeZipTextBox, "PayeeZipTextBox")
        Me.PayeeZipTextBox.Name = "PayeeZipTextBox"
        Me.PayeeZipTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'LCITY
        '
        resources.ApplyResources(Me.LCITY, "LCITY")
        Me.LCITY.Name = "LCITY"
        '
        'PayeeCityTextBox
        '
        resources.ApplyResources(Me.PayeeCityTextBox, "PayeeCityTextBox")
        Me.PayeeCityTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeCityTextBox, 4)
        Me.PayeeCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPayeesBindingSource, "PayeeCity", True))
        Me.PayeeCityTextBox.Name = "PayeeCityTextBox"
        '
        'PayeeAddress2TextBox
        '
        resources.ApplyResources(Me.PayeeAddress2TextBox, "PayeeAddress2TextBox")
        Me.PayeeAddress2TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeAddress2TextBox, 9)
        Me.PayeeAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPayeesBindingSource, "PayeeAddress2", True))
        Me.PayeeAddress2TextBox.Name = "PayeeAddress2TextBox"
        '
        'LADDRESS
        '
        resources.ApplyResources(Me.LADDRESS, "LADDRESS")
        Me.LADDRESS.Name = "LADDRESS"
        '
        'PayeeAddress1TextBox
        '
        resources.ApplyResources(Me.PayeeAddress1TextBox, "PayeeAddress1TextBox")
        Me.PayeeAddress1TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeAddress1TextBox, 9)
        Me.PayeeAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPayeesBindingSource, "PayeeAddress1", True))
        Me.PayeeAddress1TextBox.Name = "PayeeAddress1TextBox"
        '
        'LNAME
        '
        resources.ApplyResources(Me.LNAME, "LNAME")
        Me.LNAME.Name = "LNAME"
        '
        'NameTextBox
        '
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.NameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.NameTextBox, 9)
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPayeesBindingSource, "Name", True))
        Me.NameTextBox.Name = "NameTextBox"
        '
        'LSSN
        '
        resources.ApplyResources(Me.LSSN, "LSSN")
        Me.TableLayoutPanel1.SetColumnSpan(Me.LSSN, 3)
        Me.LSSN.Name = "LSSN"
        '
        'LZIP
        '
        resources.ApplyResources(Me.LZIP, "LZIP")
        Me.LZIP.Name = "LZIP"
        '
        'PayeeStateTextBox
        '
        resources.ApplyResources(Me.PayeeStateTextBox, "PayeeStateTextBox")
        Me.PayeeStateTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PayeeStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPayeesBindingSource, "PayeeState", True))
        Me.PayeeStateTextBox.Name = "PayeeStateTextBox"
        '
        'LSTATE
        '
        resources.ApplyResources(Me.LSTATE, "LSTATE")
        Me.LSTATE.Name = "LSTATE"
        '
        'F4806XAmendedCheckBox
        '
        Me.F4806XAmendedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806XBindingSource, "F4806XAmended", True))
        resources.ApplyResources(Me.F4806XAmendedCheckBox, "F4806XAmendedCheckBox")
        Me.F4806XAmendedCheckBox.Name = "F4806XAmendedCheckBox"
        Me.F4806XAmendedCheckBox.TabStop = False
        '
        'LAmended
        '
        resources.ApplyResources(Me.LAmended, "LAmended")
        Me.LAmended.Name = "LAmended"
        '
        'F4806XDuplicateCheckBox
        '
        Me.F4806XDuplicateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806XBindingSource, "F4806XDuplicate", True))
        resources.ApplyResources(Me.F4806XDuplicateCheckBox, "F4806XDuplicateCheckBox")
        Me.F4806XDuplicateCheckBox.Name = "F4806XDuplicateCheckBox"
        Me.F4806XDuplicateCheckBox.TabStop = False
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label20, 2)
        Me.Label20.Name = "Label20"
        '
        'SocialSecurityNoTextBox
        '
        resources.ApplyResources(Me.SocialSecurityNoTextBox, "SocialSecurityNoTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.SocialSecurityNoTextBox, 2)
        Me.SocialSecurityNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPayeesBindingSource, "SocialSecurityNo", True))
        Me.SocialSecurityNoTextBox.Name = "SocialSecurityNoTextBox"
        Me.SocialSecurityNoTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'ControlNumberTextBox
        '
        resources.ApplyResources(Me.ControlNumberTextBox, "ControlNumberTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.ControlNumberTextBox, 3)
        Me.ControlNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "ControlNumber", True))
        Me.ControlNumberTextBox.Name = "ControlNumberTextBox"
        Me.ControlNumberTextBox.ReadOnly = True
        '
        'LCONTROL
        '
        resources.ApplyResources(Me.LCONTROL, "LCONTROL")
        Me.TableLayoutPanel1.SetColumnSpan(Me.LCONTROL, 2)
        Me.LCONTROL.Name = "LCONTROL"
        '
        'CollapsablePanel2
        '
        Me.CollapsablePanel2.AnimationRate = 20
        Me.CollapsablePanel2.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel2.Controls.Add(Me.TableLayoutPanel2)
        resources.ApplyResources(Me.CollapsablePanel2, "CollapsablePanel2")
        Me.CollapsablePanel2.HeaderIndent = 0
        Me.CollapsablePanel2.HeaderText = "Witholding Statement Information"
        Me.CollapsablePanel2.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel2.HeadingBackgroundImage = Nothing
        Me.CollapsablePanel2.HeadingBackgroundImageImageLayout = System.Windows.Forms.ImageLayout.Tile
        Me.CollapsablePanel2.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel2.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel2.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel2.IsCollapsed = False
        Me.CollapsablePanel2.Name = "CollapsablePanel2"
        Me.CollapsablePanel2.ShowEffect = False
        Me.CollapsablePanel2.ShowHelp = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.L1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.L2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.L3, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.L4, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.L5, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.L6, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.L7, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.L8, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid01NumericTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid02NumericTextBox, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid03NumericTextBox, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid04NumericTextBox, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid05NumericTextBox, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid06NumericTextBox, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid07NumericTextBox, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid08NumericTextBox, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.L9, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid09NumericTextBox, 1, 9)
        Me.TableLayoutPanel2.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'L1
        '
        resources.ApplyResources(Me.L1, "L1")
        Me.L1.Name = "L1"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'L2
        '
        resources.ApplyResources(Me.L2, "L2")
        Me.L2.Name = "L2"
        '
        'L3
        '
        resources.ApplyResources(Me.L3, "L3")
        Me.L3.Name = "L3"
        '
        'L4
        '
        resources.ApplyResources(Me.L4, "L4")
        Me.L4.Name = "L4"
        '
        'L5
        '
        resources.ApplyResources(Me.L5, "L5")
        Me.L5.Name = "L5"
        '
        'L6
        '
        resources.ApplyResources(Me.L6, "L6")
        Me.L6.Name = "L6"
        '
        'L7
        '
        resources.ApplyResources(Me.L7, "L7")
        Me.L7.Name = "L7"
        '
        'L8
        '
        resources.ApplyResources(Me.L8, "L8")
        Me.L8.Name = "L8"
        '
        'F4806Paid01NumericTextBox
        '
        Me.F4806Paid01NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid01NumericTextBox, "F4806Paid01NumericTextBox")
        Me.F4806Paid01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806Paid01", True))
        Me.F4806Paid01NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid01NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid01NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid01NumericTextBox.Name = "F4806Paid01NumericTextBox"
        Me.F4806Paid01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F4806Paid01NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid01NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid02NumericTextBox
        '
        Me.F4806Paid02NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid02NumericTextBox, "F4806Paid02NumericTextBox")
        Me.F4806Paid02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806Paid02", True))
        Me.F4806Paid02NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid02NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid02NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid02NumericTextBox.Name = "F4806Paid02NumericTextBox"
        Me.F4806Paid02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F4806Paid02NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid02NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid03NumericTextBox
        '
        Me.F4806Paid03NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid03NumericTextBox, "F4806Paid03NumericTextBox")
        Me.F4806Paid03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806Paid03", True))
        Me.F4806Paid03NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid03NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid03NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid03NumericTextBox.Name = "F4806Paid03NumericTextBox"
        Me.F4806Paid03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F4806Paid03NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid03NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid04NumericTextBox
        '
        Me.F4806Paid04NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid04NumericTextBox, "F4806Paid04NumericTextBox")
        Me.F4806Paid04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806Paid04", True))
        Me.F4806Paid04NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid04NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid04NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid04NumericTextBox.Name = "F4806Paid04NumericTextBox"
        Me.F4806Paid04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F4806Paid04NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid04NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid05NumericTextBox
        '
        Me.F4806Paid05NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid05NumericTextBox, "F4806Paid05NumericTextBox")
        Me.F4806Paid05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806Paid05", True))
        Me.F4806Paid05NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid05NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid05NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid05NumericTextBox.Name = "F4806Paid05NumericTextBox"
        Me.F4806Paid05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F4806Paid05NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid05NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid06NumericTextBox
        '
        Me.F4806Paid06NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid06NumericTextBox, "F4806Paid06NumericTextBox")
        Me.F4806Paid06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806Paid06", True))
        Me.F4806Paid06NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid06NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid06NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid06NumericTextBox.Name = "F4806Paid06NumericTextBox"
        Me.F4806Paid06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F4806Paid06NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid06NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid07NumericTextBox
        '
        Me.F4806Paid07NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid07NumericTextBox, "F4806Paid07NumericTextBox")
        Me.F4806Paid07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806Paid07", True))
        Me.F4806Paid07NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid07NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid07NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid07NumericTextBox.Name = "F4806Paid07NumericTextBox"
        Me.F4806Paid07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F4806Paid07NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid07NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid08NumericTextBox
        '
        Me.F4806Paid08NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid08NumericTextBox, "F4806Paid08NumericTextBox")
        Me.F4806Paid08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806Paid08", True))
        Me.F4806Paid08NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid08NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid08NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid08NumericTextBox.Name = "F4806Paid08NumericTextBox"
        Me.F4806Paid08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F4806Paid08NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid08NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'L9
        '
        resources.ApplyResources(Me.L9, "L9")
        Me.L9.Name = "L9"
        '
        'F4806Paid09NumericTextBox
        '
        Me.F4806Paid09NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid09NumericTextBox, "F4806Paid09NumericTextBox")
        Me.F4806Paid09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806Paid09", True))
        Me.F4806Paid09NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid09NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid09NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid09NumericTextBox.Name = "F4806Paid09NumericTextBox"
        Me.F4806Paid09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.F4806Paid09NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid09NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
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
        Me.btnDelete.TabStop = False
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
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.CollapsablePanel2)
        Me.Panel1.Controls.Add(Me.CollapsablePanel1)
        Me.Panel1.Name = "Panel1"
        '
        'TblPayeesTableAdapter
        '
        Me.TblPayeesTableAdapter.ClearBeforeFill = True
        '
        'TblPayeesAcctsTableAdapter
        '
        Me.TblPayeesAcctsTableAdapter.ClearBeforeFill = True
        '
        'TblF4806XTableAdapter
        '
        Me.TblF4806XTableAdapter.ClearBeforeFill = True
        '
        'frmF4806A_v11
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CustomPanel3)
        Me.Name = "frmF4806A_v11"
        CType(Me.TblF4806XBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPayeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPayeesAcctsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel3.ResumeLayout(False)
        Me.CustomPanel3.PerformLayout()
        Me.CollapsablePanel1.ResumeLayout(False)
        Me.CollapsablePanel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.CollapsablePanel2.ResumeLayout(False)
        Me.CollapsablePanel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblPayeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPayeesTableAdapter As GarmeVel.dsClientDataTableAdapters.tblPayeesTableAdapter
    Friend WithEvents TblPayeesAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPayeesAcctsTableAdapter As GarmeVel.dsClientDataTableAdapters.tblPayeesAcctsTableAdapter
    Friend WithEvents TblF4806XBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF4806XTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4806XTableAdapter
    Friend WithEvents CEGerror As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents CollapsablePanel1 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LCITY As System.Windows.Forms.Label
    Friend WithEvents PayeeCityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PayeeAddress2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LADDRESS As System.Windows.Forms.Label
    Friend WithEvents PayeeAddress1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LNAME As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LSSN As System.Windows.Forms.Label
    Friend WithEvents ControlNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LZIP As System.Windows.Forms.Label
    Friend WithEvents PayeeStateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LSTATE As System.Windows.Forms.Label
    Friend WithEvents LCONTROL As System.Windows.Forms.Label
    Friend WithEvents F4806XAmendedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LAmended As System.Windows.Forms.Label
    Friend WithEvents F4806XDuplicateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel3 As VALRENO.CustomPanel
    Friend WithEvents HeaderTextLabel As System.Windows.Forms.Label
    Friend WithEvents CollapsablePanel2 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents L4 As System.Windows.Forms.Label
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents L6 As System.Windows.Forms.Label
    Friend WithEvents L7 As System.Windows.Forms.Label
    Friend WithEvents L8 As System.Windows.Forms.Label
    Friend WithEvents F4806Paid01NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid02NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid03NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid04NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid05NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid06NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid07NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid08NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents L9 As System.Windows.Forms.Label
    Friend WithEvents F4806Paid09NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PayeeZipTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SocialSecurityNoTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnBanckAcc As System.Windows.Forms.Button
    Friend WithEvents AcctNumberComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LBANK As System.Windows.Forms.Label
    Friend WithEvents BankAnswerCheckBox As System.Windows.Forms.CheckBox

End Class
