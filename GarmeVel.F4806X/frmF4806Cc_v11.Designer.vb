<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmF4806Cc_v11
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF4806Cc_v11))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.TblPayeesAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomPanel3 = New VALRENO.CustomPanel()
        Me.HeaderTextLabel = New System.Windows.Forms.Label()
        Me.TblPayeesAcctsTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblPayeesAcctsTableAdapter()
        Me.CEGerror = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CollapsablePanel2 = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.F4806Paid10NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TblF4806XCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.F4806With11NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.TblF4806XBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.F4806Paid11NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806With10NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.F4806With09NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.F4806With06NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.F4806With05NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.F4806With04NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.F4806With03NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.F4806Paid01NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806With02NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid02NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid03NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806With01NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid04NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid05NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid06NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid07NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806Paid08NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.F4806Paid09NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806With08NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.F4806With07NumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.CollapsablePanel1 = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.AmendedDateTextBox = New System.Windows.Forms.TextBox()
        Me.BankAcctNumberTextBox = New System.Windows.Forms.TextBox()
        Me.btnAmendedDate = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PayeeZipTextBox = New System.Windows.Forms.MaskedTextBox()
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
        Me.SocialSecurityNoTextBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.F4806XAmendedCheckBox = New System.Windows.Forms.CheckBox()
        Me.TblF4806XCTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4806XCTableAdapter()
        Me.TblF4806XTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4806XTableAdapter()
        Me.Panel2.SuspendLayout()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPayeesAcctsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel3.SuspendLayout()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.CollapsablePanel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.TblF4806XCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF4806XBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsablePanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.btnAmendedDate, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPayeesAcctsBindingSource
        '
        Me.TblPayeesAcctsBindingSource.DataMember = "tblPayeesAccts"
        Me.TblPayeesAcctsBindingSource.DataSource = Me.DsClientData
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
        'TblPayeesAcctsTableAdapter
        '
        Me.TblPayeesAcctsTableAdapter.ClearBeforeFill = True
        '
        'CEGerror
        '
        Me.CEGerror.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGerror.ContainerControl = Me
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
        Me.TableLayoutPanel2.Controls.Add(Me.Label22, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid10NumericTextBox, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With11NumericTextBox, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid11NumericTextBox, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With10NumericTextBox, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With09NumericTextBox, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With06NumericTextBox, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With05NumericTextBox, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With04NumericTextBox, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With03NumericTextBox, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid01NumericTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With02NumericTextBox, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid02NumericTextBox, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid03NumericTextBox, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With01NumericTextBox, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid04NumericTextBox, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid05NumericTextBox, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid06NumericTextBox, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid07NumericTextBox, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid08NumericTextBox, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label19, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806Paid09NumericTextBox, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With08NumericTextBox, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806With07NumericTextBox, 2, 7)
        Me.TableLayoutPanel2.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'F4806Paid10NumericTextBox
        '
        Me.F4806Paid10NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid10NumericTextBox, "F4806Paid10NumericTextBox")
        Me.F4806Paid10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid10", True))
        Me.F4806Paid10NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid10NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid10NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid10NumericTextBox.Name = "F4806Paid10NumericTextBox"
        Me.F4806Paid10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806Paid10NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid10NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'TblF4806XCBindingSource
        '
        Me.TblF4806XCBindingSource.DataMember = "tblF4806XC"
        Me.TblF4806XCBindingSource.DataSource = Me.DsClientData
        '
        'F4806With11NumericTextBox
        '
        Me.F4806With11NumericTextBox.AllowNegatives = True
        Me.F4806With11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806With11", True))
        Me.F4806With11NumericTextBox.DecimalPlaces = 2
        Me.F4806With11NumericTextBox.DisplayAllDecimals = True
        Me.F4806With11NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F4806With11NumericTextBox, "F4806With11NumericTextBox")
        Me.F4806With11NumericTextBox.Name = "F4806With11NumericTextBox"
        Me.F4806With11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With11NumericTextBox.ShowNegativeColor = True
        Me.F4806With11NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'TblF4806XBindingSource
        '
        Me.TblF4806XBindingSource.DataMember = "tblF4806X"
        Me.TblF4806XBindingSource.DataSource = Me.DsClientData
        '
        'F4806Paid11NumericTextBox
        '
        Me.F4806Paid11NumericTextBox.AllowNegatives = True
        Me.F4806Paid11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XBindingSource, "F4806Paid11", True))
        Me.F4806Paid11NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid11NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid11NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.F4806Paid11NumericTextBox, "F4806Paid11NumericTextBox")
        Me.F4806Paid11NumericTextBox.Name = "F4806Paid11NumericTextBox"
        Me.F4806Paid11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806Paid11NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid11NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806With10NumericTextBox
        '
        Me.F4806With10NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806With10NumericTextBox, "F4806With10NumericTextBox")
        Me.F4806With10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806With10", True))
        Me.F4806With10NumericTextBox.DecimalPlaces = 2
        Me.F4806With10NumericTextBox.DisplayAllDecimals = True
        Me.F4806With10NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806With10NumericTextBox.Name = "F4806With10NumericTextBox"
        Me.F4806With10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With10NumericTextBox.ShowNegativeColor = True
        Me.F4806With10NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'F4806With09NumericTextBox
        '
        Me.F4806With09NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806With09NumericTextBox, "F4806With09NumericTextBox")
        Me.F4806With09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806With09", True))
        Me.F4806With09NumericTextBox.DecimalPlaces = 2
        Me.F4806With09NumericTextBox.DisplayAllDecimals = True
        Me.F4806With09NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806With09NumericTextBox.Name = "F4806With09NumericTextBox"
        Me.F4806With09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With09NumericTextBox.ShowNegativeColor = True
        Me.F4806With09NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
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
        'F4806With06NumericTextBox
        '
        Me.F4806With06NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806With06NumericTextBox, "F4806With06NumericTextBox")
        Me.F4806With06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806With06", True))
        Me.F4806With06NumericTextBox.DecimalPlaces = 2
        Me.F4806With06NumericTextBox.DisplayAllDecimals = True
        Me.F4806With06NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806With06NumericTextBox.Name = "F4806With06NumericTextBox"
        Me.F4806With06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With06NumericTextBox.ShowNegativeColor = True
        Me.F4806With06NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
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
        'F4806With05NumericTextBox
        '
        Me.F4806With05NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806With05NumericTextBox, "F4806With05NumericTextBox")
        Me.F4806With05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806With05", True))
        Me.F4806With05NumericTextBox.DecimalPlaces = 2
        Me.F4806With05NumericTextBox.DisplayAllDecimals = True
        Me.F4806With05NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806With05NumericTextBox.Name = "F4806With05NumericTextBox"
        Me.F4806With05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With05NumericTextBox.ShowNegativeColor = True
        Me.F4806With05NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'F4806With04NumericTextBox
        '
        Me.F4806With04NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806With04NumericTextBox, "F4806With04NumericTextBox")
        Me.F4806With04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806With04", True))
        Me.F4806With04NumericTextBox.DecimalPlaces = 2
        Me.F4806With04NumericTextBox.DisplayAllDecimals = True
        Me.F4806With04NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806With04NumericTextBox.Name = "F4806With04NumericTextBox"
        Me.F4806With04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With04NumericTextBox.ShowNegativeColor = True
        Me.F4806With04NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'F4806With03NumericTextBox
        '
        Me.F4806With03NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806With03NumericTextBox, "F4806With03NumericTextBox")
        Me.F4806With03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806With03", True))
        Me.F4806With03NumericTextBox.DecimalPlaces = 2
        Me.F4806With03NumericTextBox.DisplayAllDecimals = True
        Me.F4806With03NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806With03NumericTextBox.Name = "F4806With03NumericTextBox"
        Me.F4806With03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With03NumericTextBox.ShowNegativeColor = True
        Me.F4806With03NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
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
        Me.F4806Paid01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806Paid01NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid01NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806With02NumericTextBox
        '
        Me.F4806With02NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806With02NumericTextBox, "F4806With02NumericTextBox")
        Me.F4806With02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806With02", True))
        Me.F4806With02NumericTextBox.DecimalPlaces = 2
        Me.F4806With02NumericTextBox.DisplayAllDecimals = True
        Me.F4806With02NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806With02NumericTextBox.Name = "F4806With02NumericTextBox"
        Me.F4806With02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With02NumericTextBox.ShowNegativeColor = True
        Me.F4806With02NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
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
        Me.F4806Paid02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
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
        Me.F4806Paid03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806Paid03NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid03NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806With01NumericTextBox
        '
        Me.F4806With01NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806With01NumericTextBox, "F4806With01NumericTextBox")
        Me.F4806With01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806With01", True))
        Me.F4806With01NumericTextBox.DecimalPlaces = 2
        Me.F4806With01NumericTextBox.DisplayAllDecimals = True
        Me.F4806With01NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806With01NumericTextBox.Name = "F4806With01NumericTextBox"
        Me.F4806With01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With01NumericTextBox.ShowNegativeColor = True
        Me.F4806With01NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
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
        Me.F4806Paid04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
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
        Me.F4806Paid05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806Paid05NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid05NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid06NumericTextBox
        '
        Me.F4806Paid06NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid06NumericTextBox, "F4806Paid06NumericTextBox")
        Me.F4806Paid06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid06", True))
        Me.F4806Paid06NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid06NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid06NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid06NumericTextBox.Name = "F4806Paid06NumericTextBox"
        Me.F4806Paid06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806Paid06NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid06NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid07NumericTextBox
        '
        Me.F4806Paid07NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid07NumericTextBox, "F4806Paid07NumericTextBox")
        Me.F4806Paid07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid07", True))
        Me.F4806Paid07NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid07NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid07NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid07NumericTextBox.Name = "F4806Paid07NumericTextBox"
        Me.F4806Paid07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806Paid07NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid07NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806Paid08NumericTextBox
        '
        Me.F4806Paid08NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid08NumericTextBox, "F4806Paid08NumericTextBox")
        Me.F4806Paid08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid08", True))
        Me.F4806Paid08NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid08NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid08NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid08NumericTextBox.Name = "F4806Paid08NumericTextBox"
        Me.F4806Paid08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806Paid08NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid08NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'F4806Paid09NumericTextBox
        '
        Me.F4806Paid09NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806Paid09NumericTextBox, "F4806Paid09NumericTextBox")
        Me.F4806Paid09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806Paid09", True))
        Me.F4806Paid09NumericTextBox.DecimalPlaces = 2
        Me.F4806Paid09NumericTextBox.DisplayAllDecimals = True
        Me.F4806Paid09NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806Paid09NumericTextBox.Name = "F4806Paid09NumericTextBox"
        Me.F4806Paid09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806Paid09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806Paid09NumericTextBox.ShowNegativeColor = True
        Me.F4806Paid09NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806With08NumericTextBox
        '
        Me.F4806With08NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806With08NumericTextBox, "F4806With08NumericTextBox")
        Me.F4806With08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806With08", True))
        Me.F4806With08NumericTextBox.DecimalPlaces = 2
        Me.F4806With08NumericTextBox.DisplayAllDecimals = True
        Me.F4806With08NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806With08NumericTextBox.Name = "F4806With08NumericTextBox"
        Me.F4806With08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With08NumericTextBox.ShowNegativeColor = True
        Me.F4806With08NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4806With07NumericTextBox
        '
        Me.F4806With07NumericTextBox.AllowNegatives = False
        resources.ApplyResources(Me.F4806With07NumericTextBox, "F4806With07NumericTextBox")
        Me.F4806With07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "F4806With07", True))
        Me.F4806With07NumericTextBox.DecimalPlaces = 2
        Me.F4806With07NumericTextBox.DisplayAllDecimals = True
        Me.F4806With07NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4806With07NumericTextBox.Name = "F4806With07NumericTextBox"
        Me.F4806With07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806With07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.LeftSide
        Me.F4806With07NumericTextBox.ShowNegativeColor = True
        Me.F4806With07NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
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
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AmendedDateTextBox, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BankAcctNumberTextBox, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAmendedDate, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PayeeZipTextBox, 8, 5)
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
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.F4806XAmendedCheckBox, 6, 0)
        Me.TableLayoutPanel1.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'AmendedDateTextBox
        '
        resources.ApplyResources(Me.AmendedDateTextBox, "AmendedDateTextBox")
        Me.AmendedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "AmendedDate", True))
        Me.AmendedDateTextBox.Name = "AmendedDateTextBox"
        '
        'BankAcctNumberTextBox
        '
        resources.ApplyResources(Me.BankAcctNumberTextBox, "BankAcctNumberTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.BankAcctNumberTextBox, 3)
        Me.BankAcctNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "BankAcctNumber", True))
        Me.BankAcctNumberTextBox.Name = "BankAcctNumberTextBox"
        '
        'btnAmendedDate
        '
        resources.ApplyResources(Me.btnAmendedDate, "btnAmendedDate")
        Me.btnAmendedDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAmendedDate.Image = My.Resources.Resources.ac0047_24
        Me.btnAmendedDate.Name = "btnAmendedDate"
        Me.btnAmendedDate.TabStop = False
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label30, 2)
        Me.Label30.Name = "Label30"
        '
        'PayeeZipTextBox
        '
        resources.ApplyResources(Me.PayeeZipTextBox, "PayeeZipTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeZipTextBox, 2)
        Me.PayeeZipTextBox.Culture = New System.Globalization.CultureInfo("en-ZW")
        Me.PayeeZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "PayeeZip", True))
        Me.PayeeZipTextBox.Name = "PayeeZipTextBox"
        Me.PayeeZipTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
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
        resources.ApplyResources(Me.SocialSecurityNoTextBox, "SocialSecurityNoTextBox")
        Me.SocialSecurityNoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TableLayoutPanel1.SetColumnSpan(Me.SocialSecurityNoTextBox, 3)
        Me.SocialSecurityNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806XCBindingSource, "SocialSecurityNo", True))
        Me.SocialSecurityNoTextBox.Name = "SocialSecurityNoTextBox"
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
        'TblF4806XCTableAdapter
        '
        Me.TblF4806XCTableAdapter.ClearBeforeFill = True
        '
        'TblF4806XTableAdapter
        '
        Me.TblF4806XTableAdapter.ClearBeforeFill = True
        '
        'frmF4806Cc_v11
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CustomPanel3)
        Me.Name = "frmF4806Cc_v11"
        Me.Panel2.ResumeLayout(False)
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPayeesAcctsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel3.ResumeLayout(False)
        Me.CustomPanel3.PerformLayout()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.CollapsablePanel2.ResumeLayout(False)
        Me.CollapsablePanel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.TblF4806XCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblF4806XBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsablePanel1.ResumeLayout(False)
        Me.CollapsablePanel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.btnAmendedDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents CustomPanel3 As VALRENO.CustomPanel
    Friend WithEvents HeaderTextLabel As System.Windows.Forms.Label
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblPayeesAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPayeesAcctsTableAdapter As GarmeVel.dsClientDataTableAdapters.tblPayeesAcctsTableAdapter
    Friend WithEvents CEGerror As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CollapsablePanel2 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents F4806Paid10NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806With10NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents F4806With09NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents F4806With06NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents F4806With05NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents F4806With04NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents F4806With03NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents F4806Paid01NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806With02NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid02NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid03NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806With01NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid04NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid05NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid06NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid07NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid08NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents F4806Paid09NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806With08NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806With07NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents CollapsablePanel1 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PayeeZipTextBox As System.Windows.Forms.MaskedTextBox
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
    Friend WithEvents SocialSecurityNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TblF4806XCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF4806XCTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4806XCTableAdapter
    Friend WithEvents BankAcctNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmendedDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnAmendedDate As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TblF4806XBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF4806XTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4806XTableAdapter
    Friend WithEvents F4806With11NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806Paid11NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label

End Class
