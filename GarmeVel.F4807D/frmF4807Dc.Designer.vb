<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmF4807Dc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF4807Dc))
        Me.Panel_Fill = New System.Windows.Forms.Panel()
        Me.CollapsablePanel1 = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Line08IntNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.tblF4807DcBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Line10IntNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line10TotNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line10AccTextBox = New System.Windows.Forms.TextBox()
        Me.Line09IntNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line09TotNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line09AccTextBox = New System.Windows.Forms.TextBox()
        Me.Line08TotNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line08AccTextBox = New System.Windows.Forms.TextBox()
        Me.Line07IntNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line07TotNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line06TotNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line07AccTextBox = New System.Windows.Forms.TextBox()
        Me.Line03IntNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Line03TotNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line06AccTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Line02IntNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line05IntNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Line03AccTextBox = New System.Windows.Forms.TextBox()
        Me.Line05TotNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line01IntNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line05AccTextBox = New System.Windows.Forms.TextBox()
        Me.Line01AccTextBox = New System.Windows.Forms.TextBox()
        Me.Line02TotNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line04IntNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line02AccTextBox = New System.Windows.Forms.TextBox()
        Me.Line01TotNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line04TotNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Line04AccTextBox = New System.Windows.Forms.TextBox()
        Me.Line06IntNumericTextBox = New VALRENO.Forms.NumericTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CollapsablePanel_PayeeInfo = New VALRENO.Forms.CollapsablePanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CustomerNoTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PayeeZipMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.SocialSecurityNoMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PayeeCityTextBox = New System.Windows.Forms.TextBox()
        Me.PayeeAddress2TextBox = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PayeeAddress1TextBox = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ControlNoTextBox = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PayeeStateTextBox = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TypeOfBusinessComboBox = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.F4807CAmendedCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AmendedDateTextBox = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tblF4807dBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel_Bottom = New System.Windows.Forms.Panel()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.CustomPanel3 = New VALRENO.CustomPanel()
        Me.HeaderTextLabel = New System.Windows.Forms.Label()
        Me.CEGerror = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tblF4807DcTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4807DcTableAdapter()
        Me.tblF4807dTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4807DTableAdapter()
        Me.Panel_Fill.SuspendLayout()
        Me.CollapsablePanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.tblF4807DcBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsablePanel_PayeeInfo.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.tblF4807dBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.CollapsablePanel1.Controls.Add(Me.TableLayoutPanel2)
        Me.CollapsablePanel1.HeaderIndent = 0
        Me.CollapsablePanel1.HeaderText = "Automobile Lease Payments Information"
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
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Line08IntNumericTextBox, 7, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Line10IntNumericTextBox, 7, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Line10TotNumericTextBox, 6, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Line10AccTextBox, 5, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Line09IntNumericTextBox, 7, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Line09TotNumericTextBox, 6, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Line09AccTextBox, 5, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Line08TotNumericTextBox, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Line08AccTextBox, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Line07IntNumericTextBox, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Line07TotNumericTextBox, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Line06TotNumericTextBox, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Line07AccTextBox, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Line03IntNumericTextBox, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Line03TotNumericTextBox, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Line06AccTextBox, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Line02IntNumericTextBox, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Line05IntNumericTextBox, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Line03AccTextBox, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Line05TotNumericTextBox, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Line01IntNumericTextBox, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Line05AccTextBox, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Line01AccTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Line02TotNumericTextBox, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Line04IntNumericTextBox, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Line02AccTextBox, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Line01TotNumericTextBox, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Line04TotNumericTextBox, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Line04AccTextBox, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Line06IntNumericTextBox, 7, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 4, 5)
        Me.TableLayoutPanel2.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Line08IntNumericTextBox
        '
        Me.Line08IntNumericTextBox.AllowNegatives = True
        Me.Line08IntNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line08Int", True))
        Me.Line08IntNumericTextBox.DecimalPlaces = 2
        Me.Line08IntNumericTextBox.DisplayAllDecimals = True
        Me.Line08IntNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line08IntNumericTextBox, "Line08IntNumericTextBox")
        Me.Line08IntNumericTextBox.Name = "Line08IntNumericTextBox"
        Me.Line08IntNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line08IntNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line08IntNumericTextBox.ShowNegativeColor = True
        Me.Line08IntNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'tblF4807DcBindingSource
        '
        Me.tblF4807DcBindingSource.DataMember = "tblF4807Dc"
        Me.tblF4807DcBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Line10IntNumericTextBox
        '
        Me.Line10IntNumericTextBox.AllowNegatives = True
        Me.Line10IntNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line10Int", True))
        Me.Line10IntNumericTextBox.DecimalPlaces = 2
        Me.Line10IntNumericTextBox.DisplayAllDecimals = True
        Me.Line10IntNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line10IntNumericTextBox, "Line10IntNumericTextBox")
        Me.Line10IntNumericTextBox.Name = "Line10IntNumericTextBox"
        Me.Line10IntNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line10IntNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line10IntNumericTextBox.ShowNegativeColor = True
        Me.Line10IntNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line10TotNumericTextBox
        '
        Me.Line10TotNumericTextBox.AllowNegatives = True
        Me.Line10TotNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line10Tot", True))
        Me.Line10TotNumericTextBox.DecimalPlaces = 2
        Me.Line10TotNumericTextBox.DisplayAllDecimals = True
        Me.Line10TotNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line10TotNumericTextBox, "Line10TotNumericTextBox")
        Me.Line10TotNumericTextBox.Name = "Line10TotNumericTextBox"
        Me.Line10TotNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line10TotNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line10TotNumericTextBox.ShowNegativeColor = True
        Me.Line10TotNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line10AccTextBox
        '
        Me.Line10AccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line10Acc", True))
        resources.ApplyResources(Me.Line10AccTextBox, "Line10AccTextBox")
        Me.Line10AccTextBox.Name = "Line10AccTextBox"
        '
        'Line09IntNumericTextBox
        '
        Me.Line09IntNumericTextBox.AllowNegatives = True
        Me.Line09IntNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line09Int", True))
        Me.Line09IntNumericTextBox.DecimalPlaces = 2
        Me.Line09IntNumericTextBox.DisplayAllDecimals = True
        Me.Line09IntNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line09IntNumericTextBox, "Line09IntNumericTextBox")
        Me.Line09IntNumericTextBox.Name = "Line09IntNumericTextBox"
        Me.Line09IntNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line09IntNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line09IntNumericTextBox.ShowNegativeColor = True
        Me.Line09IntNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line09TotNumericTextBox
        '
        Me.Line09TotNumericTextBox.AllowNegatives = True
        Me.Line09TotNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line09Tot", True))
        Me.Line09TotNumericTextBox.DecimalPlaces = 2
        Me.Line09TotNumericTextBox.DisplayAllDecimals = True
        Me.Line09TotNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line09TotNumericTextBox, "Line09TotNumericTextBox")
        Me.Line09TotNumericTextBox.Name = "Line09TotNumericTextBox"
        Me.Line09TotNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line09TotNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line09TotNumericTextBox.ShowNegativeColor = True
        Me.Line09TotNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line09AccTextBox
        '
        Me.Line09AccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line09Acc", True))
        resources.ApplyResources(Me.Line09AccTextBox, "Line09AccTextBox")
        Me.Line09AccTextBox.Name = "Line09AccTextBox"
        '
        'Line08TotNumericTextBox
        '
        Me.Line08TotNumericTextBox.AllowNegatives = True
        Me.Line08TotNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line08Tot", True))
        Me.Line08TotNumericTextBox.DecimalPlaces = 2
        Me.Line08TotNumericTextBox.DisplayAllDecimals = True
        Me.Line08TotNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line08TotNumericTextBox, "Line08TotNumericTextBox")
        Me.Line08TotNumericTextBox.Name = "Line08TotNumericTextBox"
        Me.Line08TotNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line08TotNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line08TotNumericTextBox.ShowNegativeColor = True
        Me.Line08TotNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line08AccTextBox
        '
        Me.Line08AccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line08Acc", True))
        resources.ApplyResources(Me.Line08AccTextBox, "Line08AccTextBox")
        Me.Line08AccTextBox.Name = "Line08AccTextBox"
        '
        'Line07IntNumericTextBox
        '
        Me.Line07IntNumericTextBox.AllowNegatives = True
        Me.Line07IntNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line07Int", True))
        Me.Line07IntNumericTextBox.DecimalPlaces = 2
        Me.Line07IntNumericTextBox.DisplayAllDecimals = True
        Me.Line07IntNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line07IntNumericTextBox, "Line07IntNumericTextBox")
        Me.Line07IntNumericTextBox.Name = "Line07IntNumericTextBox"
        Me.Line07IntNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line07IntNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line07IntNumericTextBox.ShowNegativeColor = True
        Me.Line07IntNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line07TotNumericTextBox
        '
        Me.Line07TotNumericTextBox.AllowNegatives = True
        Me.Line07TotNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line07Tot", True))
        Me.Line07TotNumericTextBox.DecimalPlaces = 2
        Me.Line07TotNumericTextBox.DisplayAllDecimals = True
        Me.Line07TotNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line07TotNumericTextBox, "Line07TotNumericTextBox")
        Me.Line07TotNumericTextBox.Name = "Line07TotNumericTextBox"
        Me.Line07TotNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line07TotNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line07TotNumericTextBox.ShowNegativeColor = True
        Me.Line07TotNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line06TotNumericTextBox
        '
        Me.Line06TotNumericTextBox.AllowNegatives = True
        Me.Line06TotNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line06Tot", True))
        Me.Line06TotNumericTextBox.DecimalPlaces = 2
        Me.Line06TotNumericTextBox.DisplayAllDecimals = True
        Me.Line06TotNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line06TotNumericTextBox, "Line06TotNumericTextBox")
        Me.Line06TotNumericTextBox.Name = "Line06TotNumericTextBox"
        Me.Line06TotNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line06TotNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line06TotNumericTextBox.ShowNegativeColor = True
        Me.Line06TotNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line07AccTextBox
        '
        Me.Line07AccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line07Acc", True))
        resources.ApplyResources(Me.Line07AccTextBox, "Line07AccTextBox")
        Me.Line07AccTextBox.Name = "Line07AccTextBox"
        '
        'Line03IntNumericTextBox
        '
        Me.Line03IntNumericTextBox.AllowNegatives = True
        Me.Line03IntNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line03Int", True))
        Me.Line03IntNumericTextBox.DecimalPlaces = 2
        Me.Line03IntNumericTextBox.DisplayAllDecimals = True
        Me.Line03IntNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line03IntNumericTextBox, "Line03IntNumericTextBox")
        Me.Line03IntNumericTextBox.Name = "Line03IntNumericTextBox"
        Me.Line03IntNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line03IntNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line03IntNumericTextBox.ShowNegativeColor = True
        Me.Line03IntNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Line03TotNumericTextBox
        '
        Me.Line03TotNumericTextBox.AllowNegatives = True
        Me.Line03TotNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line03Tot", True))
        Me.Line03TotNumericTextBox.DecimalPlaces = 2
        Me.Line03TotNumericTextBox.DisplayAllDecimals = True
        Me.Line03TotNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line03TotNumericTextBox, "Line03TotNumericTextBox")
        Me.Line03TotNumericTextBox.Name = "Line03TotNumericTextBox"
        Me.Line03TotNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line03TotNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line03TotNumericTextBox.ShowNegativeColor = True
        Me.Line03TotNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line06AccTextBox
        '
        Me.Line06AccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line06Acc", True))
        resources.ApplyResources(Me.Line06AccTextBox, "Line06AccTextBox")
        Me.Line06AccTextBox.Name = "Line06AccTextBox"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Line02IntNumericTextBox
        '
        Me.Line02IntNumericTextBox.AllowNegatives = True
        Me.Line02IntNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line02Int", True))
        Me.Line02IntNumericTextBox.DecimalPlaces = 2
        Me.Line02IntNumericTextBox.DisplayAllDecimals = True
        Me.Line02IntNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line02IntNumericTextBox, "Line02IntNumericTextBox")
        Me.Line02IntNumericTextBox.Name = "Line02IntNumericTextBox"
        Me.Line02IntNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line02IntNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line02IntNumericTextBox.ShowNegativeColor = True
        Me.Line02IntNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line05IntNumericTextBox
        '
        Me.Line05IntNumericTextBox.AllowNegatives = True
        Me.Line05IntNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line05Int", True))
        Me.Line05IntNumericTextBox.DecimalPlaces = 2
        Me.Line05IntNumericTextBox.DisplayAllDecimals = True
        Me.Line05IntNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line05IntNumericTextBox, "Line05IntNumericTextBox")
        Me.Line05IntNumericTextBox.Name = "Line05IntNumericTextBox"
        Me.Line05IntNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line05IntNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line05IntNumericTextBox.ShowNegativeColor = True
        Me.Line05IntNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Line03AccTextBox
        '
        Me.Line03AccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line03Acc", True))
        resources.ApplyResources(Me.Line03AccTextBox, "Line03AccTextBox")
        Me.Line03AccTextBox.Name = "Line03AccTextBox"
        '
        'Line05TotNumericTextBox
        '
        Me.Line05TotNumericTextBox.AllowNegatives = True
        Me.Line05TotNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line05Tot", True))
        Me.Line05TotNumericTextBox.DecimalPlaces = 2
        Me.Line05TotNumericTextBox.DisplayAllDecimals = True
        Me.Line05TotNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line05TotNumericTextBox, "Line05TotNumericTextBox")
        Me.Line05TotNumericTextBox.Name = "Line05TotNumericTextBox"
        Me.Line05TotNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line05TotNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line05TotNumericTextBox.ShowNegativeColor = True
        Me.Line05TotNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line01IntNumericTextBox
        '
        Me.Line01IntNumericTextBox.AllowNegatives = True
        Me.Line01IntNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line01Int", True))
        Me.Line01IntNumericTextBox.DecimalPlaces = 2
        Me.Line01IntNumericTextBox.DisplayAllDecimals = True
        Me.Line01IntNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line01IntNumericTextBox, "Line01IntNumericTextBox")
        Me.Line01IntNumericTextBox.Name = "Line01IntNumericTextBox"
        Me.Line01IntNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line01IntNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line01IntNumericTextBox.ShowNegativeColor = True
        Me.Line01IntNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line05AccTextBox
        '
        Me.Line05AccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line05Acc", True))
        resources.ApplyResources(Me.Line05AccTextBox, "Line05AccTextBox")
        Me.Line05AccTextBox.Name = "Line05AccTextBox"
        '
        'Line01AccTextBox
        '
        Me.Line01AccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line01Acc", True))
        resources.ApplyResources(Me.Line01AccTextBox, "Line01AccTextBox")
        Me.Line01AccTextBox.Name = "Line01AccTextBox"
        '
        'Line02TotNumericTextBox
        '
        Me.Line02TotNumericTextBox.AllowNegatives = True
        Me.Line02TotNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line02Tot", True))
        Me.Line02TotNumericTextBox.DecimalPlaces = 2
        Me.Line02TotNumericTextBox.DisplayAllDecimals = True
        Me.Line02TotNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line02TotNumericTextBox, "Line02TotNumericTextBox")
        Me.Line02TotNumericTextBox.Name = "Line02TotNumericTextBox"
        Me.Line02TotNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line02TotNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line02TotNumericTextBox.ShowNegativeColor = True
        Me.Line02TotNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line04IntNumericTextBox
        '
        Me.Line04IntNumericTextBox.AllowNegatives = True
        Me.Line04IntNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line04Int", True))
        Me.Line04IntNumericTextBox.DecimalPlaces = 2
        Me.Line04IntNumericTextBox.DisplayAllDecimals = True
        Me.Line04IntNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line04IntNumericTextBox, "Line04IntNumericTextBox")
        Me.Line04IntNumericTextBox.Name = "Line04IntNumericTextBox"
        Me.Line04IntNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line04IntNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line04IntNumericTextBox.ShowNegativeColor = True
        Me.Line04IntNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line02AccTextBox
        '
        Me.Line02AccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line02Acc", True))
        resources.ApplyResources(Me.Line02AccTextBox, "Line02AccTextBox")
        Me.Line02AccTextBox.Name = "Line02AccTextBox"
        '
        'Line01TotNumericTextBox
        '
        Me.Line01TotNumericTextBox.AllowNegatives = True
        Me.Line01TotNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line01Tot", True))
        Me.Line01TotNumericTextBox.DecimalPlaces = 2
        Me.Line01TotNumericTextBox.DisplayAllDecimals = True
        Me.Line01TotNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line01TotNumericTextBox, "Line01TotNumericTextBox")
        Me.Line01TotNumericTextBox.Name = "Line01TotNumericTextBox"
        Me.Line01TotNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line01TotNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line01TotNumericTextBox.ShowNegativeColor = True
        Me.Line01TotNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line04TotNumericTextBox
        '
        Me.Line04TotNumericTextBox.AllowNegatives = True
        Me.Line04TotNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line04Tot", True))
        Me.Line04TotNumericTextBox.DecimalPlaces = 2
        Me.Line04TotNumericTextBox.DisplayAllDecimals = True
        Me.Line04TotNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line04TotNumericTextBox, "Line04TotNumericTextBox")
        Me.Line04TotNumericTextBox.Name = "Line04TotNumericTextBox"
        Me.Line04TotNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line04TotNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line04TotNumericTextBox.ShowNegativeColor = True
        Me.Line04TotNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Line04AccTextBox
        '
        Me.Line04AccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line04Acc", True))
        resources.ApplyResources(Me.Line04AccTextBox, "Line04AccTextBox")
        Me.Line04AccTextBox.Name = "Line04AccTextBox"
        '
        'Line06IntNumericTextBox
        '
        Me.Line06IntNumericTextBox.AllowNegatives = True
        Me.Line06IntNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Line06Int", True))
        Me.Line06IntNumericTextBox.DecimalPlaces = 2
        Me.Line06IntNumericTextBox.DisplayAllDecimals = True
        Me.Line06IntNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Line06IntNumericTextBox, "Line06IntNumericTextBox")
        Me.Line06IntNumericTextBox.Name = "Line06IntNumericTextBox"
        Me.Line06IntNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Line06IntNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Use_Minus_Sign
        Me.Line06IntNumericTextBox.ShowNegativeColor = True
        Me.Line06IntNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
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
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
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
        Me.TableLayoutPanel1.Controls.Add(Me.CustomerNoTextBox, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 5, 1)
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
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.F4807CAmendedCheckBox, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AmendedDateTextBox, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 0, 6)
        Me.TableLayoutPanel1.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'CustomerNoTextBox
        '
        resources.ApplyResources(Me.CustomerNoTextBox, "CustomerNoTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.CustomerNoTextBox, 2)
        Me.CustomerNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "CustomerNo", True))
        Me.CustomerNoTextBox.Name = "CustomerNoTextBox"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label10, 2)
        Me.Label10.Name = "Label10"
        '
        'PayeeZipMaskedTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeZipMaskedTextBox, 2)
        Me.PayeeZipMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.PayeeZipMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "PayeeZip", True))
        resources.ApplyResources(Me.PayeeZipMaskedTextBox, "PayeeZipMaskedTextBox")
        Me.PayeeZipMaskedTextBox.Name = "PayeeZipMaskedTextBox"
        Me.PayeeZipMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'SocialSecurityNoMaskedTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SocialSecurityNoMaskedTextBox, 2)
        Me.SocialSecurityNoMaskedTextBox.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.SocialSecurityNoMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "SocialSecurityNo", True))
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
        Me.PayeeCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "PayeeCity", True))
        Me.PayeeCityTextBox.Name = "PayeeCityTextBox"
        '
        'PayeeAddress2TextBox
        '
        resources.ApplyResources(Me.PayeeAddress2TextBox, "PayeeAddress2TextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.PayeeAddress2TextBox, 9)
        Me.PayeeAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "PayeeAddress2", True))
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
        Me.PayeeAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "PayeeAddress1", True))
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
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "Name", True))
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
        Me.ControlNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "ControlNo", True))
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
        Me.PayeeStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "PayeeState", True))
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
        Me.TypeOfBusinessComboBox.DisplayMember = "TypeOfBusinessDesc"
        Me.TypeOfBusinessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeOfBusinessComboBox.FormattingEnabled = True
        Me.TypeOfBusinessComboBox.Name = "TypeOfBusinessComboBox"
        Me.TypeOfBusinessComboBox.ValueMember = "TypeOfBusinessID"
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
        Me.AmendedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF4807DcBindingSource, "AmendedDate", True))
        resources.ApplyResources(Me.AmendedDateTextBox, "AmendedDateTextBox")
        Me.AmendedDateTextBox.Name = "AmendedDateTextBox"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label19, 2)
        Me.Label19.Name = "Label19"
        '
        'tblF4807dBindingSource
        '
        Me.tblF4807dBindingSource.DataMember = "tblF4807d"
        Me.tblF4807dBindingSource.DataSource = Me.DsClientData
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
        'tblF4807DcTableAdapter
        '
        Me.tblF4807DcTableAdapter.ClearBeforeFill = True
        '
        'tblF4807dTableAdapter
        '
        Me.tblF4807dTableAdapter.ClearBeforeFill = True
        '
        'frmF4807Dc
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel_Fill)
        Me.Controls.Add(Me.CustomPanel3)
        Me.Controls.Add(Me.Panel_Bottom)
        Me.Name = "frmF4807Dc"
        Me.Panel_Fill.ResumeLayout(False)
        Me.Panel_Fill.PerformLayout()
        Me.CollapsablePanel1.ResumeLayout(False)
        Me.CollapsablePanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.tblF4807DcBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsablePanel_PayeeInfo.ResumeLayout(False)
        Me.CollapsablePanel_PayeeInfo.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.tblF4807dBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents CollapsablePanel_PayeeInfo As VALRENO.Forms.CollapsablePanel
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
    Friend WithEvents CEGerror As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents tblF4807DcBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblF4807DcTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4807DcTableAdapter
    Friend WithEvents TypeOfBusinessComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents AmendedDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tblF4807dBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblF4807dTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4807DTableAdapter
    Friend WithEvents CollapsablePanel1 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Line10IntNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line10TotNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line10AccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Line09IntNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line09TotNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line09AccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Line08IntNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line08TotNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line08AccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Line07IntNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line07TotNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line06TotNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line07AccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Line03IntNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Line03TotNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line06AccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Line02IntNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line05IntNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Line03AccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Line05TotNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Line01IntNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line05AccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Line01AccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Line02TotNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line04IntNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line02AccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Line01TotNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line04TotNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Line04AccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Line06IntNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CustomerNoTextBox As System.Windows.Forms.TextBox
End Class
