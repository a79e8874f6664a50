Partial Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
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
        Me.ToolStripDropDownImport = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TexttxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsMEnuToolStripButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Validate499R2W2PRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetControlNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RoundTruncateAmountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AssignControlNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToExcelHaciendaLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintBlankReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintEmployersCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSocialSecurityCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDepartmentOfTreasurysCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintLegalPageBAndCCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintBAndCCopyWithEmpNumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.W2IndividualPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.W2IndividualEmployerNumAsFilenamePDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripButton = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripDropDownButton = New System.Windows.Forms.ToolStripSplitButton()
        Me.DeleteSelectedFormsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteBlankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolstrip = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Print_BC = New System.Windows.Forms.ToolStripMenuItem()
        Me.Print_D = New System.Windows.Forms.ToolStripMenuItem()
        Me.Print_Original = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormsDataGridView = New System.Windows.Forms.DataGridView()
        Me.optSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SocialSecurityNo = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.CompleteName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F499R2W2ControlNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeeNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblF499R2W2GridViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.CustomPanel1 = New VALRENO.CustomPanel()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.BasicSearchPanel = New VALRENO.CustomPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EmployeeSearchTextBox = New VALRENO.PromptedTextBox()
        Me.NavigateBarCaption1 = New VALRENO.NavigationBar.NavigateBarCaption()
        Me.ErrorLog1 = New VALRENO.ErrorLog()
        Me.TblF499R2W2GridViewTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF499R2W2GridViewTableAdapter()
        Me.TblF499R2W2TableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF499R2W2TableAdapter()
        Me.FormToolStrip.SuspendLayout()
        CType(Me.FormsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF499R2W2GridViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.CustomPanel1.SuspendLayout()
        Me.BasicSearchPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorLog1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.FormToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddButton, Me.ToolStripDropDownImport, Me.ToolStripSeparator1, Me.SettingsMEnuToolStripButton, Me.DeleteToolStripDropDownButton, Me.ToolStripSeparator3, Me.PrintToolstrip})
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
        'ToolStripDropDownImport
        '
        Me.ToolStripDropDownImport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExcelToolStripMenuItem, Me.TexttxtToolStripMenuItem, Me.ToolStripSeparator9, Me.ImportLayoutToolStripMenuItem, Me.ToolStripSeparator4, Me.BatchToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripDropDownImport, "ToolStripDropDownImport")
        Me.ToolStripDropDownImport.Name = "ToolStripDropDownImport"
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
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'ImportLayoutToolStripMenuItem
        '
        Me.ImportLayoutToolStripMenuItem.Name = "ImportLayoutToolStripMenuItem"
        resources.ApplyResources(Me.ImportLayoutToolStripMenuItem, "ImportLayoutToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'BatchToolStripMenuItem
        '
        Me.BatchToolStripMenuItem.Name = "BatchToolStripMenuItem"
        resources.ApplyResources(Me.BatchToolStripMenuItem, "BatchToolStripMenuItem")
        '
        'SettingsMEnuToolStripButton
        '
        Me.SettingsMEnuToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SettingsMEnuToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Validate499R2W2PRToolStripMenuItem, Me.ControlNumbersToolStripMenuItem, Me.ResetControlNumbersToolStripMenuItem, Me.RoundTruncateAmountsToolStripMenuItem, Me.ToolStripSeparator6, Me.AssignControlNumbersToolStripMenuItem, Me.EFileToolStripMenuItem, Me.ToolStripSeparator7, Me.ExportToExcelToolStripMenuItem, Me.ExportToExcelHaciendaLayoutToolStripMenuItem, Me.ToolStripSeparator5, Me.PrintBlankReturnToolStripMenuItem, Me.PrintEmployersCopyToolStripMenuItem, Me.PrintSocialSecurityCopyToolStripMenuItem, Me.PrintDepartmentOfTreasurysCopyToolStripMenuItem, Me.PrintLegalPageBAndCCopyToolStripMenuItem, Me.PrintBAndCCopyWithEmpNumToolStripMenuItem, Me.W2IndividualPDFToolStripMenuItem, Me.W2IndividualEmployerNumAsFilenamePDFToolStripMenuItem, Me.ToolStripSeparator8, Me.SettingsToolStripButton})
        resources.ApplyResources(Me.SettingsMEnuToolStripButton, "SettingsMEnuToolStripButton")
        Me.SettingsMEnuToolStripButton.Name = "SettingsMEnuToolStripButton"
        '
        'Validate499R2W2PRToolStripMenuItem
        '
        Me.Validate499R2W2PRToolStripMenuItem.Name = "Validate499R2W2PRToolStripMenuItem"
        resources.ApplyResources(Me.Validate499R2W2PRToolStripMenuItem, "Validate499R2W2PRToolStripMenuItem")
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
        'RoundTruncateAmountsToolStripMenuItem
        '
        Me.RoundTruncateAmountsToolStripMenuItem.Name = "RoundTruncateAmountsToolStripMenuItem"
        resources.ApplyResources(Me.RoundTruncateAmountsToolStripMenuItem, "RoundTruncateAmountsToolStripMenuItem")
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
        'ExportToExcelHaciendaLayoutToolStripMenuItem
        '
        Me.ExportToExcelHaciendaLayoutToolStripMenuItem.Name = "ExportToExcelHaciendaLayoutToolStripMenuItem"
        resources.ApplyResources(Me.ExportToExcelHaciendaLayoutToolStripMenuItem, "ExportToExcelHaciendaLayoutToolStripMenuItem")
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
        'PrintSocialSecurityCopyToolStripMenuItem
        '
        Me.PrintSocialSecurityCopyToolStripMenuItem.Name = "PrintSocialSecurityCopyToolStripMenuItem"
        resources.ApplyResources(Me.PrintSocialSecurityCopyToolStripMenuItem, "PrintSocialSecurityCopyToolStripMenuItem")
        '
        'PrintDepartmentOfTreasurysCopyToolStripMenuItem
        '
        Me.PrintDepartmentOfTreasurysCopyToolStripMenuItem.Name = "PrintDepartmentOfTreasurysCopyToolStripMenuItem"
        resources.ApplyResources(Me.PrintDepartmentOfTreasurysCopyToolStripMenuItem, "PrintDepartmentOfTreasurysCopyToolStripMenuItem")
        '
        'PrintLegalPageBAndCCopyToolStripMenuItem
        '
        Me.PrintLegalPageBAndCCopyToolStripMenuItem.Name = "PrintLegalPageBAndCCopyToolStripMenuItem"
        resources.ApplyResources(Me.PrintLegalPageBAndCCopyToolStripMenuItem, "PrintLegalPageBAndCCopyToolStripMenuItem")
        '
        'PrintBAndCCopyWithEmpNumToolStripMenuItem
        '
        Me.PrintBAndCCopyWithEmpNumToolStripMenuItem.Name = "PrintBAndCCopyWithEmpNumToolStripMenuItem"
        resources.ApplyResources(Me.PrintBAndCCopyWithEmpNumToolStripMenuItem, "PrintBAndCCopyWithEmpNumToolStripMenuItem")
        '
        'W2IndividualPDFToolStripMenuItem
        '
        Me.W2IndividualPDFToolStripMenuItem.Name = "W2IndividualPDFToolStripMenuItem"
        resources.ApplyResources(Me.W2IndividualPDFToolStripMenuItem, "W2IndividualPDFToolStripMenuItem")
        '
        'W2IndividualEmployerNumAsFilenamePDFToolStripMenuItem
        '
        Me.W2IndividualEmployerNumAsFilenamePDFToolStripMenuItem.Name = "W2IndividualEmployerNumAsFilenamePDFToolStripMenuItem"
        resources.ApplyResources(Me.W2IndividualEmployerNumAsFilenamePDFToolStripMenuItem, "W2IndividualEmployerNumAsFilenamePDFToolStripMenuItem")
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'PrintToolstrip
        '
        Me.PrintToolstrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PrintToolstrip.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Print_BC, Me.Print_D, Me.Print_Original})
        resources.ApplyResources(Me.PrintToolstrip, "PrintToolstrip")
        Me.PrintToolstrip.Name = "PrintToolstrip"
        '
        'Print_BC
        '
        Me.Print_BC.Name = "Print_BC"
        resources.ApplyResources(Me.Print_BC, "Print_BC")
        '
        'Print_D
        '
        Me.Print_D.Name = "Print_D"
        resources.ApplyResources(Me.Print_D, "Print_D")
        '
        'Print_Original
        '
        Me.Print_Original.Name = "Print_Original"
        resources.ApplyResources(Me.Print_Original, "Print_Original")
        '
        'FormsDataGridView
        '
        Me.FormsDataGridView.AllowUserToAddRows = False
        Me.FormsDataGridView.AllowUserToDeleteRows = False
        Me.FormsDataGridView.AutoGenerateColumns = False
        Me.FormsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.FormsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FormsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.optSelected, Me.SocialSecurityNo, Me.CompleteName, Me.F499R2W2ControlNumber, Me.EmployeeNumber})
        Me.FormsDataGridView.DataSource = Me.TblF499R2W2GridViewBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FormsDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.FormsDataGridView, "FormsDataGridView")
        Me.FormsDataGridView.GridColor = System.Drawing.Color.White
        Me.FormsDataGridView.MultiSelect = False
        Me.FormsDataGridView.Name = "FormsDataGridView"
        Me.FormsDataGridView.RowHeadersVisible = False
        Me.FormsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'optSelected
        '
        Me.optSelected.DataPropertyName = "IsSelected"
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
        Me.CompleteName.DataPropertyName = "CompleteName"
        resources.ApplyResources(Me.CompleteName, "CompleteName")
        Me.CompleteName.Name = "CompleteName"
        Me.CompleteName.ReadOnly = True
        '
        'F499R2W2ControlNumber
        '
        Me.F499R2W2ControlNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F499R2W2ControlNumber.DataPropertyName = "F499R2W2ControlNumber"
        resources.ApplyResources(Me.F499R2W2ControlNumber, "F499R2W2ControlNumber")
        Me.F499R2W2ControlNumber.Name = "F499R2W2ControlNumber"
        '
        'EmployeeNumber
        '
        Me.EmployeeNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.EmployeeNumber.DataPropertyName = "EmployeeNumber"
        resources.ApplyResources(Me.EmployeeNumber, "EmployeeNumber")
        Me.EmployeeNumber.Name = "EmployeeNumber"
        '
        'TblF499R2W2GridViewBindingSource
        '
        Me.TblF499R2W2GridViewBindingSource.DataMember = "tblF499R2W2GridView"
        Me.TblF499R2W2GridViewBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TblF499R2W2GridViewBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem})
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'CustomPanel1
        '
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
        Me.CustomPanel1.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.Transparent
        Me.CustomPanel1.BackgroundImage = My.Resources.Resources.searchfieldtile
        Me.CustomPanel1.Controls.Add(Me.btnPrint)
        Me.CustomPanel1.Controls.Add(Me.btnSelectAll)
        Me.CustomPanel1.GradientMode = VALRENO.LinearGradientMode.Horizontal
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
        Me.BasicSearchPanel.BackColor = System.Drawing.Color.Transparent
        Me.BasicSearchPanel.BackColor2 = System.Drawing.Color.Transparent
        Me.BasicSearchPanel.BackgroundImage = My.Resources.Resources.searchfieldtile
        Me.BasicSearchPanel.Controls.Add(Me.PictureBox1)
        Me.BasicSearchPanel.Controls.Add(Me.EmployeeSearchTextBox)
        Me.BasicSearchPanel.GradientMode = VALRENO.LinearGradientMode.Horizontal
        Me.BasicSearchPanel.Name = "BasicSearchPanel"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.ni0107_32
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
        Me.NavigateBarCaption1.BackColor = System.Drawing.Color.Transparent
        Me.NavigateBarCaption1.Caption = "Form 499 R-2 / W-2 PR"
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
        'TblF499R2W2GridViewTableAdapter
        '
        Me.TblF499R2W2GridViewTableAdapter.ClearBeforeFill = True
        '
        'TblF499R2W2TableAdapter
        '
        Me.TblF499R2W2TableAdapter.ClearBeforeFill = True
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
        CType(Me.TblF499R2W2GridViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.CustomPanel1.ResumeLayout(False)
        Me.BasicSearchPanel.ResumeLayout(False)
        Me.BasicSearchPanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorLog1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
