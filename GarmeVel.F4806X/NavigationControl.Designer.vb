Partial Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NavigationControl))
        Me.FormsDataGridView = New System.Windows.Forms.DataGridView()
        Me.optSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Amended = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SocialSecurityNo = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.F4806XID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameCOl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControlNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EFiled = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TblF4806XGridViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EmployeeSearchTextBox = New VALRENO.PromptedTextBox()
        Me.CustomPanel1 = New VALRENO.CustomPanel()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.BasicSearchPanel = New VALRENO.CustomPanel()
        Me.cmbFormType = New System.Windows.Forms.ComboBox()
        Me.FormTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TblF4806XBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblF4806XTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4806XTableAdapter()
        Me.TblF4806XGridViewTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4806XGridViewTableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.AddSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.BlankReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromExistingPayeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransferAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddCorrToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ImportSplitButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ExToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TexttxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ValidateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetControlNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetControlNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElectronicTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintBlankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPayerCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintHaciendasCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.DeleteBlankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDeleteCorr = New System.Windows.Forms.ToolStripButton()
        Me.ToolsCorr = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ExportToExcelToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintPayersCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintHaciendasCopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStrip = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PrintEmployersCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintHaciendasCopyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPayeesCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TblSearchPayeesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.NavigateBarCaption1 = New VALRENO.NavigationBar.NavigateBarCaption()
        CType(Me.FormsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF4806XGridViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel1.SuspendLayout()
        Me.BasicSearchPanel.SuspendLayout()
        CType(Me.FormTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF4806XBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TblSearchPayeesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblSearchPayeesBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'FormsDataGridView
        '
        Me.FormsDataGridView.AllowUserToAddRows = False
        Me.FormsDataGridView.AllowUserToDeleteRows = False
        Me.FormsDataGridView.AllowUserToResizeRows = False
        Me.FormsDataGridView.AutoGenerateColumns = False
        Me.FormsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.FormsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FormsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.FormsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FormsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.optSelected, Me.Amended, Me.SocialSecurityNo, Me.F4806XID, Me.NameCOl, Me.PayeeCode, Me.ControlNumberDataGridViewTextBoxColumn, Me.EFiled})
        Me.FormsDataGridView.DataSource = Me.TblF4806XGridViewBindingSource
        resources.ApplyResources(Me.FormsDataGridView, "FormsDataGridView")
        Me.FormsDataGridView.EnableHeadersVisualStyles = False
        Me.FormsDataGridView.GridColor = System.Drawing.Color.White
        Me.FormsDataGridView.MultiSelect = False
        Me.FormsDataGridView.Name = "FormsDataGridView"
        Me.FormsDataGridView.RowHeadersVisible = False
        Me.FormsDataGridView.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.FormsDataGridView.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.FormsDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.FormsDataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.FormsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'optSelected
        '
        resources.ApplyResources(Me.optSelected, "optSelected")
        Me.optSelected.Name = "optSelected"
        '
        'Amended
        '
        Me.Amended.DataPropertyName = "Amended"
        resources.ApplyResources(Me.Amended, "Amended")
        Me.Amended.Name = "Amended"
        Me.Amended.ReadOnly = True
        '
        'SocialSecurityNo
        '
        Me.SocialSecurityNo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.SocialSecurityNo.DataPropertyName = "SocialSecurityNo"
        resources.ApplyResources(Me.SocialSecurityNo, "SocialSecurityNo")
        Me.SocialSecurityNo.Name = "SocialSecurityNo"
        Me.SocialSecurityNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SocialSecurityNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'F4806XID
        '
        Me.F4806XID.DataPropertyName = "F4806XID"
        resources.ApplyResources(Me.F4806XID, "F4806XID")
        Me.F4806XID.Name = "F4806XID"
        '
        'NameCOl
        '
        Me.NameCOl.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NameCOl.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameCOl, "NameCOl")
        Me.NameCOl.Name = "NameCOl"
        Me.NameCOl.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'PayeeCode
        '
        Me.PayeeCode.DataPropertyName = "PayeeCode"
        resources.ApplyResources(Me.PayeeCode, "PayeeCode")
        Me.PayeeCode.Name = "PayeeCode"
        '
        'ControlNumberDataGridViewTextBoxColumn
        '
        Me.ControlNumberDataGridViewTextBoxColumn.DataPropertyName = "ControlNumber"
        resources.ApplyResources(Me.ControlNumberDataGridViewTextBoxColumn, "ControlNumberDataGridViewTextBoxColumn")
        Me.ControlNumberDataGridViewTextBoxColumn.Name = "ControlNumberDataGridViewTextBoxColumn"
        '
        'EFiled
        '
        Me.EFiled.DataPropertyName = "EFiled"
        resources.ApplyResources(Me.EFiled, "EFiled")
        Me.EFiled.Name = "EFiled"
        '
        'TblF4806XGridViewBindingSource
        '
        Me.TblF4806XGridViewBindingSource.DataMember = "tblF4806XGridView"
        Me.TblF4806XGridViewBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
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
        'CustomPanel1
        '
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
        Me.CustomPanel1.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.Transparent
        Me.CustomPanel1.BackgroundImage = My.Resources.Resources.searchfieldtile
        Me.CustomPanel1.Controls.Add(Me.btnSelectAll)
        Me.CustomPanel1.Controls.Add(Me.btnPrint)
        Me.CustomPanel1.GradientMode = VALRENO.LinearGradientMode.Vertical
        Me.CustomPanel1.Name = "CustomPanel1"
        '
        'btnSelectAll
        '
        resources.ApplyResources(Me.btnSelectAll, "btnSelectAll")
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        resources.ApplyResources(Me.btnPrint, "btnPrint")
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'BasicSearchPanel
        '
        resources.ApplyResources(Me.BasicSearchPanel, "BasicSearchPanel")
        Me.BasicSearchPanel.BackColor = System.Drawing.Color.Transparent
        Me.BasicSearchPanel.BackColor2 = System.Drawing.Color.Transparent
        Me.BasicSearchPanel.BackgroundImage = My.Resources.Resources.searchfieldtile
        Me.BasicSearchPanel.Controls.Add(Me.PictureBox1)
        Me.BasicSearchPanel.Controls.Add(Me.cmbFormType)
        Me.BasicSearchPanel.Controls.Add(Me.EmployeeSearchTextBox)
        Me.BasicSearchPanel.Controls.Add(Me.PictureBox2)
        Me.BasicSearchPanel.GradientMode = VALRENO.LinearGradientMode.Vertical
        Me.BasicSearchPanel.Name = "BasicSearchPanel"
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
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.ni0107_32
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'TblF4806XBindingSource
        '
        Me.TblF4806XBindingSource.DataMember = "tblF4806X"
        Me.TblF4806XBindingSource.DataSource = Me.DsClientData
        '
        'TblF4806XTableAdapter
        '
        Me.TblF4806XTableAdapter.ClearBeforeFill = True
        '
        'TblF4806XGridViewTableAdapter
        '
        Me.TblF4806XGridViewTableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddSplitButton1, Me.AddCorrToolStripButton1, Me.ImportSplitButton2, Me.ToolStripSplitButton1, Me.DeleteToolStripSplitButton2, Me.btnDeleteCorr, Me.ToolsCorr, Me.PrintToolStrip})
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'AddSplitButton1
        '
        Me.AddSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AddSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlankReturnToolStripMenuItem, Me.FromExistingPayeeToolStripMenuItem, Me.TransferAllToolStripMenuItem})
        resources.ApplyResources(Me.AddSplitButton1, "AddSplitButton1")
        Me.AddSplitButton1.Name = "AddSplitButton1"
        '
        'BlankReturnToolStripMenuItem
        '
        Me.BlankReturnToolStripMenuItem.Name = "BlankReturnToolStripMenuItem"
        resources.ApplyResources(Me.BlankReturnToolStripMenuItem, "BlankReturnToolStripMenuItem")
        '
        'FromExistingPayeeToolStripMenuItem
        '
        Me.FromExistingPayeeToolStripMenuItem.Name = "FromExistingPayeeToolStripMenuItem"
        resources.ApplyResources(Me.FromExistingPayeeToolStripMenuItem, "FromExistingPayeeToolStripMenuItem")
        '
        'TransferAllToolStripMenuItem
        '
        Me.TransferAllToolStripMenuItem.Name = "TransferAllToolStripMenuItem"
        resources.ApplyResources(Me.TransferAllToolStripMenuItem, "TransferAllToolStripMenuItem")
        '
        'AddCorrToolStripButton1
        '
        Me.AddCorrToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.AddCorrToolStripButton1, "AddCorrToolStripButton1")
        Me.AddCorrToolStripButton1.Name = "AddCorrToolStripButton1"
        '
        'ImportSplitButton2
        '
        Me.ImportSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ImportSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExToolStripMenuItem, Me.TexttxtToolStripMenuItem, Me.ToolStripSeparator6, Me.ImportLayoutToolStripMenuItem, Me.ToolStripSeparator1, Me.BatchToolStripMenuItem})
        resources.ApplyResources(Me.ImportSplitButton2, "ImportSplitButton2")
        Me.ImportSplitButton2.Name = "ImportSplitButton2"
        '
        'ExToolStripMenuItem
        '
        Me.ExToolStripMenuItem.Name = "ExToolStripMenuItem"
        resources.ApplyResources(Me.ExToolStripMenuItem, "ExToolStripMenuItem")
        '
        'TexttxtToolStripMenuItem
        '
        Me.TexttxtToolStripMenuItem.Name = "TexttxtToolStripMenuItem"
        resources.ApplyResources(Me.TexttxtToolStripMenuItem, "TexttxtToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'ImportLayoutToolStripMenuItem
        '
        Me.ImportLayoutToolStripMenuItem.Name = "ImportLayoutToolStripMenuItem"
        resources.ApplyResources(Me.ImportLayoutToolStripMenuItem, "ImportLayoutToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'BatchToolStripMenuItem
        '
        Me.BatchToolStripMenuItem.Name = "BatchToolStripMenuItem"
        resources.ApplyResources(Me.BatchToolStripMenuItem, "BatchToolStripMenuItem")
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ValidateToolStripMenuItem, Me.ControlNumbersToolStripMenuItem, Me.ResetControlNumbersToolStripMenuItem, Me.ToolStripSeparator2, Me.SetControlNumbersToolStripMenuItem, Me.ElectronicTransferToolStripMenuItem, Me.ToolStripSeparator4, Me.ExportToExcelToolStripMenuItem, Me.ToolStripSeparator5, Me.PrintBlankToolStripMenuItem, Me.PrintPayerCopyToolStripMenuItem, Me.PrintHaciendasCopyToolStripMenuItem, Me.ToolStripSeparator3, Me.SettingsToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripSplitButton1, "ToolStripSplitButton1")
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        '
        'ValidateToolStripMenuItem
        '
        Me.ValidateToolStripMenuItem.Name = "ValidateToolStripMenuItem"
        resources.ApplyResources(Me.ValidateToolStripMenuItem, "ValidateToolStripMenuItem")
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'SetControlNumbersToolStripMenuItem
        '
        Me.SetControlNumbersToolStripMenuItem.Name = "SetControlNumbersToolStripMenuItem"
        resources.ApplyResources(Me.SetControlNumbersToolStripMenuItem, "SetControlNumbersToolStripMenuItem")
        '
        'ElectronicTransferToolStripMenuItem
        '
        Me.ElectronicTransferToolStripMenuItem.Name = "ElectronicTransferToolStripMenuItem"
        resources.ApplyResources(Me.ElectronicTransferToolStripMenuItem, "ElectronicTransferToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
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
        'PrintBlankToolStripMenuItem
        '
        Me.PrintBlankToolStripMenuItem.Name = "PrintBlankToolStripMenuItem"
        resources.ApplyResources(Me.PrintBlankToolStripMenuItem, "PrintBlankToolStripMenuItem")
        '
        'PrintPayerCopyToolStripMenuItem
        '
        Me.PrintPayerCopyToolStripMenuItem.Name = "PrintPayerCopyToolStripMenuItem"
        resources.ApplyResources(Me.PrintPayerCopyToolStripMenuItem, "PrintPayerCopyToolStripMenuItem")
        '
        'PrintHaciendasCopyToolStripMenuItem
        '
        Me.PrintHaciendasCopyToolStripMenuItem.Name = "PrintHaciendasCopyToolStripMenuItem"
        resources.ApplyResources(Me.PrintHaciendasCopyToolStripMenuItem, "PrintHaciendasCopyToolStripMenuItem")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        resources.ApplyResources(Me.SettingsToolStripMenuItem, "SettingsToolStripMenuItem")
        '
        'DeleteToolStripSplitButton2
        '
        Me.DeleteToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DeleteToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteBlankToolStripMenuItem, Me.DeleteSelectedToolStripMenuItem})
        resources.ApplyResources(Me.DeleteToolStripSplitButton2, "DeleteToolStripSplitButton2")
        Me.DeleteToolStripSplitButton2.Name = "DeleteToolStripSplitButton2"
        '
        'DeleteBlankToolStripMenuItem
        '
        Me.DeleteBlankToolStripMenuItem.Name = "DeleteBlankToolStripMenuItem"
        resources.ApplyResources(Me.DeleteBlankToolStripMenuItem, "DeleteBlankToolStripMenuItem")
        '
        'DeleteSelectedToolStripMenuItem
        '
        Me.DeleteSelectedToolStripMenuItem.Name = "DeleteSelectedToolStripMenuItem"
        resources.ApplyResources(Me.DeleteSelectedToolStripMenuItem, "DeleteSelectedToolStripMenuItem")
        '
        'btnDeleteCorr
        '
        Me.btnDeleteCorr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.btnDeleteCorr, "btnDeleteCorr")
        Me.btnDeleteCorr.Name = "btnDeleteCorr"
        '
        'ToolsCorr
        '
        Me.ToolsCorr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolsCorr.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportToExcelToolStripMenuItem1, Me.ToolStripSeparator8, Me.PrintPayersCopyToolStripMenuItem, Me.PrintHaciendasCopyToolStripMenuItem1, Me.ToolStripSeparator7, Me.PrintSettingsToolStripMenuItem})
        resources.ApplyResources(Me.ToolsCorr, "ToolsCorr")
        Me.ToolsCorr.Name = "ToolsCorr"
        '
        'ExportToExcelToolStripMenuItem1
        '
        Me.ExportToExcelToolStripMenuItem1.Name = "ExportToExcelToolStripMenuItem1"
        resources.ApplyResources(Me.ExportToExcelToolStripMenuItem1, "ExportToExcelToolStripMenuItem1")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'PrintPayersCopyToolStripMenuItem
        '
        Me.PrintPayersCopyToolStripMenuItem.Name = "PrintPayersCopyToolStripMenuItem"
        resources.ApplyResources(Me.PrintPayersCopyToolStripMenuItem, "PrintPayersCopyToolStripMenuItem")
        '
        'PrintHaciendasCopyToolStripMenuItem1
        '
        Me.PrintHaciendasCopyToolStripMenuItem1.Name = "PrintHaciendasCopyToolStripMenuItem1"
        resources.ApplyResources(Me.PrintHaciendasCopyToolStripMenuItem1, "PrintHaciendasCopyToolStripMenuItem1")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'PrintSettingsToolStripMenuItem
        '
        Me.PrintSettingsToolStripMenuItem.Name = "PrintSettingsToolStripMenuItem"
        resources.ApplyResources(Me.PrintSettingsToolStripMenuItem, "PrintSettingsToolStripMenuItem")
        '
        'PrintToolStrip
        '
        Me.PrintToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PrintToolStrip.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintEmployersCopyToolStripMenuItem, Me.PrintHaciendasCopyToolStripMenuItem2, Me.PrintPayeesCopyToolStripMenuItem})
        resources.ApplyResources(Me.PrintToolStrip, "PrintToolStrip")
        Me.PrintToolStrip.Name = "PrintToolStrip"
        '
        'PrintEmployersCopyToolStripMenuItem
        '
        Me.PrintEmployersCopyToolStripMenuItem.Name = "PrintEmployersCopyToolStripMenuItem"
        resources.ApplyResources(Me.PrintEmployersCopyToolStripMenuItem, "PrintEmployersCopyToolStripMenuItem")
        '
        'PrintHaciendasCopyToolStripMenuItem2
        '
        Me.PrintHaciendasCopyToolStripMenuItem2.Name = "PrintHaciendasCopyToolStripMenuItem2"
        resources.ApplyResources(Me.PrintHaciendasCopyToolStripMenuItem2, "PrintHaciendasCopyToolStripMenuItem2")
        '
        'PrintPayeesCopyToolStripMenuItem
        '
        Me.PrintPayeesCopyToolStripMenuItem.Name = "PrintPayeesCopyToolStripMenuItem"
        resources.ApplyResources(Me.PrintPayeesCopyToolStripMenuItem, "PrintPayeesCopyToolStripMenuItem")
        '
        'TblSearchPayeesBindingNavigator
        '
        Me.TblSearchPayeesBindingNavigator.AddNewItem = Nothing
        Me.TblSearchPayeesBindingNavigator.BindingSource = Me.TblF4806XGridViewBindingSource
        Me.TblSearchPayeesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblSearchPayeesBindingNavigator.DeleteItem = Nothing
        resources.ApplyResources(Me.TblSearchPayeesBindingNavigator, "TblSearchPayeesBindingNavigator")
        Me.TblSearchPayeesBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblSearchPayeesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem})
        Me.TblSearchPayeesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblSearchPayeesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblSearchPayeesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblSearchPayeesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblSearchPayeesBindingNavigator.Name = "TblSearchPayeesBindingNavigator"
        Me.TblSearchPayeesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblSearchPayeesBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TblSearchPayeesBindingNavigator.Stretch = True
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
        'NavigateBarCaption1
        '
        Me.NavigateBarCaption1.BackColor = System.Drawing.Color.Transparent
        Me.NavigateBarCaption1.BackgroundImage = My.Resources.Resources.searchfieldtile
        Me.NavigateBarCaption1.Caption = "Form 480.6A"
        Me.NavigateBarCaption1.CollapseMode = True
        resources.ApplyResources(Me.NavigateBarCaption1, "NavigateBarCaption1")
        Me.NavigateBarCaption1.Image = Nothing
        Me.NavigateBarCaption1.Name = "NavigateBarCaption1"
        '
        'NavigationControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FormsDataGridView)
        Me.Controls.Add(Me.TblSearchPayeesBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CustomPanel1)
        Me.Controls.Add(Me.BasicSearchPanel)
        Me.Controls.Add(Me.NavigateBarCaption1)
        Me.Name = "NavigationControl"
        CType(Me.FormsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblF4806XGridViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel1.ResumeLayout(False)
        Me.BasicSearchPanel.ResumeLayout(False)
        Me.BasicSearchPanel.PerformLayout()
        CType(Me.FormTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblF4806XBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TblSearchPayeesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblSearchPayeesBindingNavigator.ResumeLayout(False)
        Me.TblSearchPayeesBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
