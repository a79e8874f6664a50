<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmF4806Dc_v10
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF4806Dc_v10))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.CustomPanel3 = New VALRENO.CustomPanel()
        Me.HeaderTextLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CollapsablePanel2 = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.F4806Paid10NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TblF4806XCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.F4806Paid01NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid02NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid03NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.F4806Paid04NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid05NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid06NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid07NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.F4806DLine8ACheckBox = New System.Windows.Forms.CheckBox()
        Me.F4806DLine8BCheckBox = New System.Windows.Forms.CheckBox()
        Me.F4806DLine8CCheckBox = New System.Windows.Forms.CheckBox()
        Me.F4806Paid08NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid09NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.F4806DLine9ACheckBox = New System.Windows.Forms.CheckBox()
        Me.F4806DLine9BCheckBox = New System.Windows.Forms.CheckBox()
        Me.F4806DLine9CCheckBox = New System.Windows.Forms.CheckBox()
        Me.F4806DLine9DCheckBox = New System.Windows.Forms.CheckBox()
        Me.CollapsablePanel1 = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TypeOfBusinessComboBox = New System.Windows.Forms.ComboBox()
        Me.TblTypeOfBusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.BankAcctNumberTextBox = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PayeeCityTextBox = New System.Windows.Forms.TextBox()
        Me.PayeeAddress2TextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PayeeAddress1TextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ControlNumberTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PayeeStateTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.SocialSecurityNoTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.PayeeZipTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.btnAmendedDate = New System.Windows.Forms.PictureBox()
        Me.AmendedDateTextBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.F4806XAmendedCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CEGerror = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TblF4806XCTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4806XCTableAdapter()
        Me.Panel2.SuspendLayout()
        Me.CustomPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.CollapsablePanel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.TblF4806XCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.CollapsablePanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.TblTypeOfBusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAmendedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.CollapsablePanel2)
        Me.Panel1.Controls.Add(Me.CollapsablePanel1)
        Me.Panel1.Name = "Panel1"
        '
        'CollapsablePanel2
        '
        Me.CollapsablePanel2.AnimationRate = 20
        resources.ApplyResources(Me.CollapsablePanel2, "CollapsablePanel2")
        Me.CollapsablePanel2.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel2.Controls.Add(Me.TableLayoutPanel2)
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
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid10NumericTextBox, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid01NumericTextBox, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid02NumericTextBox, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid03NumericTextBox, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid04NumericTextBox, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid05NumericTextBox, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid06NumericTextBox, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid07NumericTextBox, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid08NumericTextBox, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid09NumericTextBox, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 0, 11)
        Me.TableLayoutPanel2.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'F4806Paid10NumericTextBox
        '
        Me.F4806Paid10NumericTextBox.AllowNegatives = True
        resources.ApplyResources(Me.F4806Paid10NumericTextBox, "F4806Paid10NumericTextBox")
        Me.F4806Paid10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid10", True))
        Me.F4806Paid10NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid10NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid10NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid10NumericTextBox.Name = "F4806Paid10NumericTextBox"
        Me.F4806Paid10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Left
        Me.F4806Paid10NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid10NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'TblF4806XCBindingSource
        '
        Me.TblF4806XCBindingSource.DataMember = "tblF4806XC"
        Me.TblF4806XCBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Name = "Label5"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label11, 2)
        Me.Label11.Name = "Label11"
        '
        'F4806Paid01NumericTextBox
        '
        Me.F4806Paid01NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid01NumericTextBox, "F4806Paid01NumericTextBox")
        Me.F4806Paid01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid01", True))
        Me.F4806Paid01NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid01NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid01NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid01NumericTextBox.Name = "F4806Paid01NumericTextBox"
        Me.F4806Paid01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Left
        Me.F4806Paid01NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid01NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid02NumericTextBox
        '
        Me.F4806Paid02NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid02NumericTextBox, "F4806Paid02NumericTextBox")
        Me.F4806Paid02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid02", True))
        Me.F4806Paid02NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid02NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid02NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid02NumericTextBox.Name = "F4806Paid02NumericTextBox"
        Me.F4806Paid02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Left
        Me.F4806Paid02NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid02NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid03NumericTextBox
        '
        Me.F4806Paid03NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid03NumericTextBox, "F4806Paid03NumericTextBox")
        Me.F4806Paid03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid03", True))
        Me.F4806Paid03NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid03NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid03NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid03NumericTextBox.Name = "F4806Paid03NumericTextBox"
        Me.F4806Paid03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Left
        Me.F4806Paid03NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid03NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'F4806Paid04NumericTextBox
        '
        Me.F4806Paid04NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid04NumericTextBox, "F4806Paid04NumericTextBox")
        Me.F4806Paid04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid04", True))
        Me.F4806Paid04NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid04NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid04NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid04NumericTextBox.Name = "F4806Paid04NumericTextBox"
        Me.F4806Paid04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Left
        Me.F4806Paid04NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid04NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid05NumericTextBox
        '
        Me.F4806Paid05NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid05NumericTextBox, "F4806Paid05NumericTextBox")
        Me.F4806Paid05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid05", True))
        Me.F4806Paid05NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid05NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid05NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid05NumericTextBox.Name = "F4806Paid05NumericTextBox"
        Me.F4806Paid05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Left
        Me.F4806Paid05NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid05NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid06NumericTextBox
        '
        Me.F4806Paid06NumericTextBox.AllowNegatives = True
        resources.ApplyResources(Me.F4806Paid06NumericTextBox, "F4806Paid06NumericTextBox")
        Me.F4806Paid06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid06", True))
        Me.F4806Paid06NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid06NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid06NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid06NumericTextBox.Name = "F4806Paid06NumericTextBox"
        Me.F4806Paid06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Left
        Me.F4806Paid06NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid06NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid07NumericTextBox
        '
        Me.F4806Paid07NumericTextBox.AllowNegatives = True
        resources.ApplyResources(Me.F4806Paid07NumericTextBox, "F4806Paid07NumericTextBox")
        Me.F4806Paid07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid07", True))
        Me.F4806Paid07NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid07NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid07NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid07NumericTextBox.Name = "F4806Paid07NumericTextBox"
        Me.F4806Paid07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Left
        Me.F4806Paid07NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid07NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label16, 2)
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.F4806DLine8ACheckBox, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.F4806DLine8BCheckBox, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.F4806DLine8CCheckBox, 1, 2)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'F4806DLine8ACheckBox
        '
        resources.ApplyResources(Me.F4806DLine8ACheckBox, "F4806DLine8ACheckBox")
        Me.F4806DLine8ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806XCBindingSource, "F4806DLine8A", True))
        Me.F4806DLine8ACheckBox.Name = "F4806DLine8ACheckBox"
        Me.F4806DLine8ACheckBox.UseVisualStyleBackColor = True
        '
        'F4806DLine8BCheckBox
        '
        resources.ApplyResources(Me.F4806DLine8BCheckBox, "F4806DLine8BCheckBox")
        Me.F4806DLine8BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806XCBindingSource, "F4806DLine8B", True))
        Me.F4806DLine8BCheckBox.Name = "F4806DLine8BCheckBox"
        Me.F4806DLine8BCheckBox.UseVisualStyleBackColor = True
        '
        'F4806DLine8CCheckBox
        '
        resources.ApplyResources(Me.F4806DLine8CCheckBox, "F4806DLine8CCheckBox")
        Me.F4806DLine8CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806XCBindingSource, "F4806DLine8C", True))
        Me.F4806DLine8CCheckBox.Name = "F4806DLine8CCheckBox"
        Me.F4806DLine8CCheckBox.UseVisualStyleBackColor = True
        '
        'F4806Paid08NumericTextBox
        '
        Me.F4806Paid08NumericTextBox.AllowNegatives = True
        resources.ApplyResources(Me.F4806Paid08NumericTextBox, "F4806Paid08NumericTextBox")
        Me.F4806Paid08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid08", True))
        Me.F4806Paid08NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid08NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid08NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid08NumericTextBox.Name = "F4806Paid08NumericTextBox"
        Me.F4806Paid08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Left
        Me.F4806Paid08NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid08NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid09NumericTextBox
        '
        Me.F4806Paid09NumericTextBox.AllowNegatives = True
        resources.ApplyResources(Me.F4806Paid09NumericTextBox, "F4806Paid09NumericTextBox")
        Me.F4806Paid09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid09", True))
        Me.F4806Paid09NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid09NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid09NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid09NumericTextBox.Name = "F4806Paid09NumericTextBox"
        Me.F4806Paid09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Left
        Me.F4806Paid09NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid09NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'TableLayoutPanel5
        '
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel5, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.F4806DLine9ACheckBox, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.F4806DLine9BCheckBox, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.F4806DLine9CCheckBox, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.F4806DLine9DCheckBox, 1, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'F4806DLine9ACheckBox
        '
        resources.ApplyResources(Me.F4806DLine9ACheckBox, "F4806DLine9ACheckBox")
        Me.F4806DLine9ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806XCBindingSource, "F4806DLine9A", True))
        Me.F4806DLine9ACheckBox.Name = "F4806DLine9ACheckBox"
        Me.F4806DLine9ACheckBox.UseVisualStyleBackColor = True
        '
        'F4806DLine9BCheckBox
        '
        resources.ApplyResources(Me.F4806DLine9BCheckBox, "F4806DLine9BCheckBox")
        Me.F4806DLine9BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806XCBindingSource, "F4806DLine9B", True))
        Me.F4806DLine9BCheckBox.Name = "F4806DLine9BCheckBox"
        Me.F4806DLine9BCheckBox.UseVisualStyleBackColor = True
        '
        'F4806DLine9CCheckBox
        '
        resources.ApplyResources(Me.F4806DLine9CCheckBox, "F4806DLine9CCheckBox")
        Me.F4806DLine9CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806XCBindingSource, "F4806DLine9C", True))
        Me.F4806DLine9CCheckBox.Name = "F4806DLine9CCheckBox"
        Me.F4806DLine9CCheckBox.UseVisualStyleBackColor = True
        '
        'F4806DLine9DCheckBox
        '
        Me.F4806DLine9DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806XCBindingSource, "F4806DLine9D", True))
        resources.ApplyResources(Me.F4806DLine9DCheckBox, "F4806DLine9DCheckBox")
        Me.F4806DLine9DCheckBox.Name = "F4806DLine9DCheckBox"
        Me.F4806DLine9DCheckBox.UseVisualStyleBackColor = True
        '
        'CollapsablePanel1
        '
        Me.CollapsablePanel1.AnimationRate = 20
        resources.ApplyResources(Me.CollapsablePanel1, "CollapsablePanel1")
        Me.CollapsablePanel1.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel1.Controls.Add(Me.TableLayoutPanel1)
        Me.CollapsablePanel1.HeaderIndent = 0
        Me.CollapsablePanel1.HeaderText = "Payee's Information"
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
        Me.TableLayoutPanel1.Controls.Add(Me.TypeOfBusinessComboBox, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BankAcctNumberTextBox, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeCityTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeAddress2TextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeAddress1TextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.NameTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ControlNumberTextBox, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeStateTextBox, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.SocialSecurityNoTextBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeZipTextBox, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAmendedDate, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AmendedDateTextBox, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.F4806XAmendedCheckBox, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 6, 0)
        Me.TableLayoutPanel1.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TypeOfBusinessComboBox
        '
        resources.ApplyResources(Me.TypeOfBusinessComboBox, "TypeOfBusinessComboBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.TypeOfBusinessComboBox, 3)
        Me.TypeOfBusinessComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblF4806XCBindingSource, "TypeOfBusiness", True))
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
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label20, 2)
        Me.Label20.Name = "Label20"
        '
        'BankAcctNumberTextBox
        '
        resources.ApplyResources(Me.BankAcctNumberTextBox, "BankAcctNumberTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.BankAcctNumberTextBox, 2)
        Me.BankAcctNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "BankAcctNumber", True))
        Me.BankAcctNumberTextBox.Name = "BankAcctNumberTextBox"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label30, 3)
        Me.Label30.Name = "Label30"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'PayeeCityTextBox
        '
        resources.ApplyResources(Me.PayeeCityTextBox, "PayeeCityTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeCityTextBox, 4)
        Me.PayeeCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "PayeeCity", True))
        Me.PayeeCityTextBox.Name = "PayeeCityTextBox"
        '
        'PayeeAddress2TextBox
        '
        resources.ApplyResources(Me.PayeeAddress2TextBox, "PayeeAddress2TextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeAddress2TextBox, 9)
        Me.PayeeAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "PayeeAddress2", True))
        Me.PayeeAddress2TextBox.Name = "PayeeAddress2TextBox"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'PayeeAddress1TextBox
        '
        resources.ApplyResources(Me.PayeeAddress1TextBox, "PayeeAddress1TextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeAddress1TextBox, 9)
        Me.PayeeAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "PayeeAddress1", True))
        Me.PayeeAddress1TextBox.Name = "PayeeAddress1TextBox"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'NameTextBox
        '
        resources.ApplyResources(Me.NameTextBox, "NameTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.NameTextBox, 9)
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "Name", True))
        Me.NameTextBox.Name = "NameTextBox"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 3)
        Me.Label9.Name = "Label9"
        '
        'ControlNumberTextBox
        '
        resources.ApplyResources(Me.ControlNumberTextBox, "ControlNumberTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.ControlNumberTextBox, 4)
        Me.ControlNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "ControlNumber", True))
        Me.ControlNumberTextBox.Name = "ControlNumberTextBox"
        Me.ControlNumberTextBox.ReadOnly = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'PayeeStateTextBox
        '
        resources.ApplyResources(Me.PayeeStateTextBox, "PayeeStateTextBox")
        Me.PayeeStateTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PayeeStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "PayeeState", True))
        Me.PayeeStateTextBox.Name = "PayeeStateTextBox"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'SocialSecurityNoTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SocialSecurityNoTextBox, 2)
        Me.SocialSecurityNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "SocialSecurityNo", True))
        resources.ApplyResources(Me.SocialSecurityNoTextBox, "SocialSecurityNoTextBox")
        Me.SocialSecurityNoTextBox.Name = "SocialSecurityNoTextBox"
        Me.SocialSecurityNoTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'PayeeZipTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeZipTextBox, 2)
        Me.PayeeZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "PayeeZip", True))
        resources.ApplyResources(Me.PayeeZipTextBox, "PayeeZipTextBox")
        Me.PayeeZipTextBox.Name = "PayeeZipTextBox"
        Me.PayeeZipTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'btnAmendedDate
        '
        resources.ApplyResources(Me.btnAmendedDate, "btnAmendedDate")
        Me.btnAmendedDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAmendedDate.Image = My.Resources.Resources.ac0047_24
        Me.btnAmendedDate.Name = "btnAmendedDate"
        Me.btnAmendedDate.TabStop = False
        '
        'AmendedDateTextBox
        '
        resources.ApplyResources(Me.AmendedDateTextBox, "AmendedDateTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.AmendedDateTextBox, 2)
        Me.AmendedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "AmendedDate", True))
        Me.AmendedDateTextBox.Name = "AmendedDateTextBox"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'F4806XAmendedCheckBox
        '
        Me.F4806XAmendedCheckBox.Checked = True
        Me.F4806XAmendedCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.F4806XAmendedCheckBox, "F4806XAmendedCheckBox")
        Me.F4806XAmendedCheckBox.Name = "F4806XAmendedCheckBox"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label19, 2)
        Me.Label19.Name = "Label19"
        '
        'CEGerror
        '
        Me.CEGerror.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGerror.ContainerControl = Me
        '
        'TblF4806XCTableAdapter
        '
        Me.TblF4806XCTableAdapter.ClearBeforeFill = True
        '
        'frmF4806Dc_v10
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CustomPanel3)
        Me.Name = "frmF4806Dc_v10"
        Me.Panel2.ResumeLayout(False)
        Me.CustomPanel3.ResumeLayout(False)
        Me.CustomPanel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.CollapsablePanel2.ResumeLayout(False)
        Me.CollapsablePanel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.TblF4806XCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.CollapsablePanel1.ResumeLayout(False)
        Me.CollapsablePanel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.TblTypeOfBusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAmendedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents CustomPanel3 As VALRENO.CustomPanel
    Friend WithEvents HeaderTextLabel As System.Windows.Forms.Label
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CollapsablePanel2 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents F4806Paid01NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid02NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid03NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid04NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid05NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents CollapsablePanel1 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PayeeCityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PayeeAddress2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PayeeAddress1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ControlNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PayeeStateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents F4806XAmendedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents SocialSecurityNoTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents PayeeZipTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents F4806Paid07NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid06NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents F4806Paid10NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents F4806Paid08NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid09NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents F4806DLine8ACheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F4806DLine8BCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F4806DLine8CCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F4806DLine9ACheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F4806DLine9BCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F4806DLine9CCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F4806DLine9DCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents btnAmendedDate As System.Windows.Forms.PictureBox
    Friend WithEvents AmendedDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BankAcctNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents CEGerror As System.Windows.Forms.ErrorProvider
    Friend WithEvents TblF4806XCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblTypeOfBusinessBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF4806XCTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4806XCTableAdapter
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TypeOfBusinessComboBox As System.Windows.Forms.ComboBox

End Class
