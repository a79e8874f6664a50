<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NavigationControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NavigationControl))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.FormToolStrip = New System.Windows.Forms.ToolStrip()
        Me.AddButton = New System.Windows.Forms.ToolStripSplitButton()
        Me.BlanFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromExistingPayeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddCorrButton = New System.Windows.Forms.ToolStripButton()
        Me.ImportSplitButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TexttxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportLayoutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsMenuToolStripButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Validate4807DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetControlNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AssignControlNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintBlankReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintEmployersCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripButton = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeleteToolStripDropDownButton = New System.Windows.Forms.ToolStripSplitButton()
        Me.DeleteSelectedFormsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteBlankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteCorr = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PagadorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PayeesCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HaciendasCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormsDataGridView = New System.Windows.Forms.DataGridView()
        Me.optSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SocialSecurityNo = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.CompleteName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControlNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F4807DID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tblF4807DGridViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.CustomPanel1 = New VALRENO.CustomPanel()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.BasicSearchPanel = New VALRENO.CustomPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.cmbFormType = New System.Windows.Forms.ComboBox()
        Me.FormTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EmployeeSearchTextBox = New VALRENO.PromptedTextBox()
        Me.NavigateBarCaption1 = New VALRENO.NavigationBar.NavigateBarCaption()
        Me.ErrorLog1 = New VALRENO.ErrorLog()
        Me.tblF4807DBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblF4807DTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4807DTableAdapter()
        Me.tblF4807DGridViewTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4807DGridViewTableAdapter()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton()
        Me.tblF4807DcTableAdapter1 = New GarmeVel.dsClientDataTableAdapters.tblF4807DcTableAdapter()
        Me.FormToolStrip.SuspendLayout()
        CType(Me.FormsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblF4807DGridViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel1.SuspendLayout()
        Me.BasicSearchPanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorLog1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblF4807DBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'FormToolStrip
        '
        Me.FormToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.FormToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddButton, Me.AddCorrButton, Me.SettingsMenuToolStripButton, Me.ImportSplitButton, Me.ToolStripSeparator1, Me.ToolStripSeparator3, Me.DeleteToolStripDropDownButton, Me.DeleteCorr, Me.ToolStripButton1})
        resources.ApplyResources(Me.FormToolStrip, "FormToolStrip")
        Me.FormToolStrip.Name = "FormToolStrip"
        Me.FormToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.FormToolStrip.Stretch = True
        '
        'AddButton
        '
        Me.AddButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AddButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlanFormToolStripMenuItem, Me.FromExistingPayeeToolStripMenuItem, Me.ToolStripSeparator2, Me.TransferToolStripMenuItem})
        resources.ApplyResources(Me.AddButton, "AddButton")
        Me.AddButton.Name = "AddButton"
        '
        'BlanFormToolStripMenuItem
        '
        Me.BlanFormToolStripMenuItem.Name = "BlanFormToolStripMenuItem"
        resources.ApplyResources(Me.BlanFormToolStripMenuItem, "BlanFormToolStripMenuItem")
        '
        'FromExistingPayeeToolStripMenuItem
        '
        Me.FromExistingPayeeToolStripMenuItem.Name = "FromExistingPayeeToolStripMenuItem"
        resources.ApplyResources(Me.FromExistingPayeeToolStripMenuItem, "FromExistingPayeeToolStripMenuItem")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'TransferToolStripMenuItem
        '
        Me.TransferToolStripMenuItem.Name = "TransferToolStripMenuItem"
        resources.ApplyResources(Me.TransferToolStripMenuItem, "TransferToolStripMenuItem")
        '
        'AddCorrButton
        '
        Me.AddCorrButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.AddCorrButton, "AddCorrButton")
        Me.AddCorrButton.Name = "AddCorrButton"
        '
        'ImportSplitButton
        '
        Me.ImportSplitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ImportSplitButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExcelToolStripMenuItem, Me.TexttxtToolStripMenuItem, Me.ToolStripSeparator4, Me.ImportLayoutToolStripMenuItem1, Me.ToolStripSeparator9, Me.BatchToolStripMenuItem})
        resources.ApplyResources(Me.ImportSplitButton, "ImportSplitButton")
        Me.ImportSplitButton.Name = "ImportSplitButton"
        '
        'ExcelToolStripMenuItem
        '
        Me.ExcelToolStripMenuItem.Name = "ExcelToolStripMenuItem"
        resources.ApplyResources(Me.ExcelToolStripMenuItem, "ExcelToolStripMenuItem")
        '
        'TexttxtToolStripMenuItem
        '
        Me.TexttxtToolStripMenuItem.Name = "TexttxtToolStripMenuItem"
        resources.ApplyResources(Me.TexttxtToolStripMenuItem, "TexttxtToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ImportLayoutToolStripMenuItem1
        '
        Me.ImportLayoutToolStripMenuItem1.Name = "ImportLayoutToolStripMenuItem1"
        resources.ApplyResources(Me.ImportLayoutToolStripMenuItem1, "ImportLayoutToolStripMenuItem1")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'BatchToolStripMenuItem
        '
        Me.BatchToolStripMenuItem.Name = "BatchToolStripMenuItem"
        resources.ApplyResources(Me.BatchToolStripMenuItem, "BatchToolStripMenuItem")
        '
        'SettingsMenuToolStripButton
        '
        Me.SettingsMenuToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SettingsMenuToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Validate4807DToolStripMenuItem, Me.ControlNumbersToolStripMenuItem, Me.ResetControlNumbersToolStripMenuItem, Me.ToolStripSeparator6, Me.AssignControlNumbersToolStripMenuItem, Me.EFileToolStripMenuItem, Me.ToolStripSeparator7, Me.ExportToExcelToolStripMenuItem, Me.ToolStripSeparator5, Me.PrintBlankReturnToolStripMenuItem, Me.PrintEmployersCopyToolStripMenuItem, Me.ToolStripSeparator8, Me.SettingsToolStripButton})
        resources.ApplyResources(Me.SettingsMenuToolStripButton, "SettingsMenuToolStripButton")
        Me.SettingsMenuToolStripButton.Name = "SettingsMenuToolStripButton"
        '
        'Validate4807DToolStripMenuItem
        '
        Me.Validate4807DToolStripMenuItem.Name = "Validate4807DToolStripMenuItem"
        resources.ApplyResources(Me.Validate4807DToolStripMenuItem, "Validate4807DToolStripMenuItem")
        '
        'ControlNumbersToolStripMenuItem
        '
        Me.ControlNumbersToolStripMenuItem.Name = "ControlNumbersToolStripMenuItem"
        resources.ApplyResources(Me.ControlNumbersToolStripMenuItem, "ControlNumbersToolStripMenuItem")
        '
        'ResetControlNumbersToolStripMenuItem
        '
        Me.ResetControlNumbersToolStripMenuItem.Name = "ResetControlNumbersToolStripMenuItem"
        resources.ApplyResources(Me.ResetControlNumbersToolStripMenuItem, "ResetControlNumbersToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'AssignControlNumbersToolStripMenuItem
        '
        Me.AssignControlNumbersToolStripMenuItem.Name = "AssignControlNumbersToolStripMenuItem"
        resources.ApplyResources(Me.AssignControlNumbersToolStripMenuItem, "AssignControlNumbersToolStripMenuItem")
        '
        'EFileToolStripMenuItem
        '
        Me.EFileToolStripMenuItem.Name = "EFileToolStripMenuItem"
        resources.ApplyResources(Me.EFileToolStripMenuItem, "EFileToolStripMenuItem")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'ExportToExcelToolStripMenuItem
        '
        Me.ExportToExcelToolStripMenuItem.Name = "ExportToExcelToolStripMenuItem"
        resources.ApplyResources(Me.ExportToExcelToolStripMenuItem, "ExportToExcelToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'PrintBlankReturnToolStripMenuItem
        '
        Me.PrintBlankReturnToolStripMenuItem.Name = "PrintBlankReturnToolStripMenuItem"
        resources.ApplyResources(Me.PrintBlankReturnToolStripMenuItem, "PrintBlankReturnToolStripMenuItem")
        '
        'PrintEmployersCopyToolStripMenuItem
        '
        Me.PrintEmployersCopyToolStripMenuItem.Name = "PrintEmployersCopyToolStripMenuItem"
        resources.ApplyResources(Me.PrintEmployersCopyToolStripMenuItem, "PrintEmployersCopyToolStripMenuItem")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'SettingsToolStripButton
        '
        Me.SettingsToolStripButton.Name = "SettingsToolStripButton"
        resources.ApplyResources(Me.SettingsToolStripButton, "SettingsToolStripButton")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'DeleteToolStripDropDownButton
        '
        Me.DeleteToolStripDropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DeleteToolStripDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteSelectedFormsToolStripMenuItem, Me.DeleteBlankToolStripMenuItem})
        resources.ApplyResources(Me.DeleteToolStripDropDownButton, "DeleteToolStripDropDownButton")
        Me.DeleteToolStripDropDownButton.Name = "DeleteToolStripDropDownButton"
        '
        'DeleteSelectedFormsToolStripMenuItem
        '
        Me.DeleteSelectedFormsToolStripMenuItem.Name = "DeleteSelectedFormsToolStripMenuItem"
        resources.ApplyResources(Me.DeleteSelectedFormsToolStripMenuItem, "DeleteSelectedFormsToolStripMenuItem")
        '
        'DeleteBlankToolStripMenuItem
        '
        Me.DeleteBlankToolStripMenuItem.Name = "DeleteBlankToolStripMenuItem"
        resources.ApplyResources(Me.DeleteBlankToolStripMenuItem, "DeleteBlankToolStripMenuItem")
        '
        'DeleteCorr
        '
        Me.DeleteCorr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.DeleteCorr, "DeleteCorr")
        Me.DeleteCorr.Name = "DeleteCorr"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PagadorToolStripMenuItem, Me.PayeesCopyToolStripMenuItem, Me.HaciendasCopyToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'PagadorToolStripMenuItem
        '
        Me.PagadorToolStripMenuItem.Name = "PagadorToolStripMenuItem"
        resources.ApplyResources(Me.PagadorToolStripMenuItem, "PagadorToolStripMenuItem")
        '
        'PayeesCopyToolStripMenuItem
        '
        Me.PayeesCopyToolStripMenuItem.Name = "PayeesCopyToolStripMenuItem"
        resources.ApplyResources(Me.PayeesCopyToolStripMenuItem, "PayeesCopyToolStripMenuItem")
        '
        'HaciendasCopyToolStripMenuItem
        '
        Me.HaciendasCopyToolStripMenuItem.Name = "HaciendasCopyToolStripMenuItem"
        resources.ApplyResources(Me.HaciendasCopyToolStripMenuItem, "HaciendasCopyToolStripMenuItem")
        '
        'FormsDataGridView
        '
        Me.FormsDataGridView.AllowUserToAddRows = False
        Me.FormsDataGridView.AllowUserToDeleteRows = False
        Me.FormsDataGridView.AutoGenerateColumns = False
        Me.FormsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.FormsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FormsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.optSelected, Me.SocialSecurityNo, Me.CompleteName, Me.ControlNo, Me.F4807DID})
        Me.FormsDataGridView.DataSource = Me.tblF4807DGridViewBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FormsDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.FormsDataGridView, "FormsDataGridView")
        Me.FormsDataGridView.GridColor = System.Drawing.Color.White
        Me.FormsDataGridView.Name = "FormsDataGridView"
        Me.FormsDataGridView.RowHeadersVisible = False
        Me.FormsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'optSelected
        '
        resources.ApplyResources(Me.optSelected, "optSelected")
        Me.optSelected.Name = "optSelected"
        '
        'SocialSecurityNo
        '
        Me.SocialSecurityNo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.SocialSecurityNo.DataPropertyName = "SocialSecurityNo"
        resources.ApplyResources(Me.SocialSecurityNo, "SocialSecurityNo")
        Me.SocialSecurityNo.Name = "SocialSecurityNo"
        Me.SocialSecurityNo.ReadOnly = True
        Me.SocialSecurityNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SocialSecurityNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'CompleteName
        '
        Me.CompleteName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CompleteName.DataPropertyName = "Name"
        resources.ApplyResources(Me.CompleteName, "CompleteName")
        Me.CompleteName.Name = "CompleteName"
        '
        'ControlNo
        '
        Me.ControlNo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ControlNo.DataPropertyName = "ControlNo"
        resources.ApplyResources(Me.ControlNo, "ControlNo")
        Me.ControlNo.Name = "ControlNo"
        '
        'F4807DID
        '
        Me.F4807DID.DataPropertyName = "F4807DID"
        resources.ApplyResources(Me.F4807DID, "F4807DID")
        Me.F4807DID.Name = "F4807DID"
        '
        'tblF4807DGridViewBindingSource
        '
        Me.tblF4807DGridViewBindingSource.DataMember = "tblF4807DGridView"
        Me.tblF4807DGridViewBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomPanel1
        '
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
        Me.CustomPanel1.BackColor = System.Drawing.Color.Empty
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.Empty
        Me.CustomPanel1.BackgroundImage = My.Resources.Resources.searchfieldtile
        Me.CustomPanel1.Controls.Add(Me.btnPrint)
        Me.CustomPanel1.Controls.Add(Me.btnSelectAll)
        Me.CustomPanel1.GradientMode = VALRENO.LinearGradientMode.Vertical
        Me.CustomPanel1.Name = "CustomPanel1"
        '
        'btnPrint
        '
        resources.ApplyResources(Me.btnPrint, "btnPrint")
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnSelectAll
        '
        resources.ApplyResources(Me.btnSelectAll, "btnSelectAll")
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'BasicSearchPanel
        '
        resources.ApplyResources(Me.BasicSearchPanel, "BasicSearchPanel")
        Me.BasicSearchPanel.BackColor = System.Drawing.Color.Empty
        Me.BasicSearchPanel.BackColor2 = System.Drawing.Color.Empty
        Me.BasicSearchPanel.BackgroundImage = My.Resources.Resources.searchfieldtile
        Me.BasicSearchPanel.Controls.Add(Me.PictureBox2)
        Me.BasicSearchPanel.Controls.Add(Me.cmbFormType)
        Me.BasicSearchPanel.Controls.Add(Me.PictureBox1)
        Me.BasicSearchPanel.Controls.Add(Me.EmployeeSearchTextBox)
        Me.BasicSearchPanel.GradientMode = VALRENO.LinearGradientMode.Vertical
        Me.BasicSearchPanel.Name = "BasicSearchPanel"
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.ni0107_32
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'cmbFormType
        '
        resources.ApplyResources(Me.cmbFormType, "cmbFormType")
        Me.cmbFormType.DataSource = Me.FormTypesBindingSource
        Me.cmbFormType.DisplayMember = "Description"
        Me.cmbFormType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFormType.FormattingEnabled = True
        Me.cmbFormType.Name = "cmbFormType"
        Me.cmbFormType.ValueMember = "FormType"
        '
        'FormTypesBindingSource
        '
        Me.FormTypesBindingSource.DataMember = "FormTypes"
        Me.FormTypesBindingSource.DataSource = Me.DsClientData
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.ZoomHS
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'EmployeeSearchTextBox
        '
        resources.ApplyResources(Me.EmployeeSearchTextBox, "EmployeeSearchTextBox")
        Me.EmployeeSearchTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployeeSearchTextBox.DrawPrompted = True
        Me.EmployeeSearchTextBox.FocusSelect = True
        Me.EmployeeSearchTextBox.Name = "EmployeeSearchTextBox"
        Me.EmployeeSearchTextBox.PromptedFont = New System.Drawing.Font("Verdana", 8.0!)
        Me.EmployeeSearchTextBox.PromptedForeColor = System.Drawing.SystemColors.GrayText
        Me.EmployeeSearchTextBox.PromptedText = "Search"
        '
        'NavigateBarCaption1
        '
        Me.NavigateBarCaption1.Caption = "Form 480.7D"
        Me.NavigateBarCaption1.CollapseMode = True
        resources.ApplyResources(Me.NavigateBarCaption1, "NavigateBarCaption1")
        Me.NavigateBarCaption1.Image = Nothing
        Me.NavigateBarCaption1.Name = "NavigateBarCaption1"
        '
        'ErrorLog1
        '
        Me.ErrorLog1.DataSetName = "ErrorLog"
        Me.ErrorLog1.EnforceConstraints = False
        Me.ErrorLog1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tblF4807DBindingSource
        '
        Me.tblF4807DBindingSource.DataMember = "tblF4807D"
        Me.tblF4807DBindingSource.DataSource = Me.DsClientData
        Me.tblF4807DBindingSource.Sort = ""
        '
        'tblF4807DTableAdapter
        '
        Me.tblF4807DTableAdapter.ClearBeforeFill = True
        '
        'tblF4807DGridViewTableAdapter
        '
        Me.tblF4807DGridViewTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        resources.ApplyResources(Me.BindingNavigatorCountItem1, "BindingNavigatorCountItem1")
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem1, "BindingNavigatorDeleteItem1")
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem1, "BindingNavigatorMoveFirstItem1")
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem1, "BindingNavigatorMoveLastItem1")
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem1, "BindingNavigatorMoveNextItem1")
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem1, "BindingNavigatorMovePreviousItem1")
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        '
        'BindingNavigatorPositionItem1
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem1, "BindingNavigatorPositionItem1")
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        resources.ApplyResources(Me.BindingNavigatorSeparator3, "BindingNavigatorSeparator3")
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        resources.ApplyResources(Me.BindingNavigatorSeparator4, "BindingNavigatorSeparator4")
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        resources.ApplyResources(Me.BindingNavigatorSeparator5, "BindingNavigatorSeparator5")
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.tblF4807DGridViewBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem2
        Me.BindingNavigator1.DeleteItem = Nothing
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2})
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem2
        Me.BindingNavigator1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        resources.ApplyResources(Me.BindingNavigatorCountItem2, "BindingNavigatorCountItem2")
        '
        'BindingNavigatorMoveFirstItem2
        '
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem2, "BindingNavigatorMoveFirstItem2")
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        '
        'BindingNavigatorMovePreviousItem2
        '
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem2, "BindingNavigatorMovePreviousItem2")
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        resources.ApplyResources(Me.BindingNavigatorSeparator6, "BindingNavigatorSeparator6")
        '
        'BindingNavigatorPositionItem2
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem2, "BindingNavigatorPositionItem2")
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        '
        'BindingNavigatorSeparator7
        '
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        resources.ApplyResources(Me.BindingNavigatorSeparator7, "BindingNavigatorSeparator7")
        '
        'BindingNavigatorMoveNextItem2
        '
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem2, "BindingNavigatorMoveNextItem2")
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        '
        'BindingNavigatorMoveLastItem2
        '
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem2, "BindingNavigatorMoveLastItem2")
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        '
        'tblF4807DcTableAdapter1
        '
        Me.tblF4807DcTableAdapter1.ClearBeforeFill = True
        '
        'NavigationControl
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.FormsDataGridView)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.FormToolStrip)
        Me.Controls.Add(Me.CustomPanel1)
        Me.Controls.Add(Me.BasicSearchPanel)
        Me.Controls.Add(Me.NavigateBarCaption1)
        Me.Name = "NavigationControl"
        resources.ApplyResources(Me, "$this")
        Me.FormToolStrip.ResumeLayout(False)
        Me.FormToolStrip.PerformLayout()
        CType(Me.FormsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblF4807DGridViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel1.ResumeLayout(False)
        Me.BasicSearchPanel.ResumeLayout(False)
        Me.BasicSearchPanel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorLog1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblF4807DBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BasicSearchPanel As VALRENO.CustomPanel
    Friend WithEvents NavigateBarCaption1 As VALRENO.NavigationBar.NavigateBarCaption
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents tblF4807DBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblF4807DTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4807DTableAdapter
    Friend WithEvents ErrorLog1 As VALRENO.ErrorLog
    Friend WithEvents AddButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents BlanFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromExistingPayeeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FormToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents CustomPanel1 As VALRENO.CustomPanel
    Friend WithEvents FormsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents EmployeeSearchTextBox As VALRENO.PromptedTextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents F4807DIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameCOl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tblF4807DGridViewTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4807DGridViewTableAdapter
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents tblF4807DGridViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompleteNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4807DControlNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportSplitButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TexttxtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsMenuToolStripButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SettingsToolStripButton As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TransferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintBlankReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripDropDownButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents DeleteSelectedFormsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteBlankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintEmployersCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Validate4807DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetControlNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents optSelected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SocialSecurityNo As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents F4807DID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompleteName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ControlNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbFormType As System.Windows.Forms.ComboBox
    Friend WithEvents AddCorrButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FormTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteCorr As System.Windows.Forms.ToolStripButton
    Friend WithEvents tblF4807DcTableAdapter1 As GarmeVel.dsClientDataTableAdapters.tblF4807DcTableAdapter
    Friend WithEvents AssignControlNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportLayoutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PagadorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayeesCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HaciendasCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
