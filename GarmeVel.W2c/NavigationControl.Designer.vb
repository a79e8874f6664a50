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
        Me.AddButton = New System.Windows.Forms.ToolStripButton()
        Me.SettingsMEnuToolStripButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Validate499R2cW2cPRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Export499R2cW2cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintEmployersCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSocialSecuritysCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HaciendasCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripButton = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EmployersCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SocialSecuritysCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HaciendasCopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormsDataGridView = New System.Windows.Forms.DataGridView()
        Me.optSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SocialSecurityNoCorr = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.F499R2cW2cID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompleteNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControlNumberCorrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblF499R2cW2cGridViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.CustomPanel1 = New VALRENO.CustomPanel()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.BasicSearchPanel = New VALRENO.CustomPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EmployeeSearchTextBox = New VALRENO.PromptedTextBox()
        Me.NavigateBarCaption1 = New VALRENO.NavigationBar.NavigateBarCaption()
        Me.ErrorLog1 = New VALRENO.ErrorLog()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.TblF499R2cW2cTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF499R2cW2cTableAdapter()
        Me.TblF499R2cW2cGridViewTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF499R2cW2cGridViewTableAdapter()
        Me.FormToolStrip.SuspendLayout()
        CType(Me.FormsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF499R2cW2cGridViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel1.SuspendLayout()
        Me.BasicSearchPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorLog1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripSeparator1
        '
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'FormToolStrip
        '
        resources.ApplyResources(Me.FormToolStrip, "FormToolStrip")
        Me.FormToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.FormToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddButton, Me.ToolStripSeparator1, Me.SettingsMEnuToolStripButton, Me.DeleteToolStripButton, Me.ToolStripButton1})
        Me.FormToolStrip.Name = "FormToolStrip"
        Me.FormToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.FormToolStrip.Stretch = True
        '
        'AddButton
        '
        resources.ApplyResources(Me.AddButton, "AddButton")
        Me.AddButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AddButton.Name = "AddButton"
        '
        'SettingsMEnuToolStripButton
        '
        resources.ApplyResources(Me.SettingsMEnuToolStripButton, "SettingsMEnuToolStripButton")
        Me.SettingsMEnuToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SettingsMEnuToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Validate499R2cW2cPRToolStripMenuItem, Me.ControlNumbersToolStripMenuItem, Me.ToolStripSeparator2, Me.EFileToolStripMenuItem, Me.ToolStripSeparator3, Me.Export499R2cW2cToolStripMenuItem, Me.ToolStripSeparator5, Me.PrintEmployersCopyToolStripMenuItem, Me.PrintSocialSecuritysCopyToolStripMenuItem, Me.HaciendasCopyToolStripMenuItem, Me.ToolStripSeparator4, Me.SettingsToolStripButton})
        Me.SettingsMEnuToolStripButton.Name = "SettingsMEnuToolStripButton"
        '
        'Validate499R2cW2cPRToolStripMenuItem
        '
        resources.ApplyResources(Me.Validate499R2cW2cPRToolStripMenuItem, "Validate499R2cW2cPRToolStripMenuItem")
        Me.Validate499R2cW2cPRToolStripMenuItem.Name = "Validate499R2cW2cPRToolStripMenuItem"
        '
        'ControlNumbersToolStripMenuItem
        '
        resources.ApplyResources(Me.ControlNumbersToolStripMenuItem, "ControlNumbersToolStripMenuItem")
        Me.ControlNumbersToolStripMenuItem.Name = "ControlNumbersToolStripMenuItem"
        '
        'ToolStripSeparator2
        '
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'EFileToolStripMenuItem
        '
        resources.ApplyResources(Me.EFileToolStripMenuItem, "EFileToolStripMenuItem")
        Me.EFileToolStripMenuItem.Name = "EFileToolStripMenuItem"
        '
        'ToolStripSeparator3
        '
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'Export499R2cW2cToolStripMenuItem
        '
        resources.ApplyResources(Me.Export499R2cW2cToolStripMenuItem, "Export499R2cW2cToolStripMenuItem")
        Me.Export499R2cW2cToolStripMenuItem.Name = "Export499R2cW2cToolStripMenuItem"
        '
        'ToolStripSeparator5
        '
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'PrintEmployersCopyToolStripMenuItem
        '
        resources.ApplyResources(Me.PrintEmployersCopyToolStripMenuItem, "PrintEmployersCopyToolStripMenuItem")
        Me.PrintEmployersCopyToolStripMenuItem.Name = "PrintEmployersCopyToolStripMenuItem"
        '
        'PrintSocialSecuritysCopyToolStripMenuItem
        '
        resources.ApplyResources(Me.PrintSocialSecuritysCopyToolStripMenuItem, "PrintSocialSecuritysCopyToolStripMenuItem")
        Me.PrintSocialSecuritysCopyToolStripMenuItem.Name = "PrintSocialSecuritysCopyToolStripMenuItem"
        '
        'HaciendasCopyToolStripMenuItem
        '
        resources.ApplyResources(Me.HaciendasCopyToolStripMenuItem, "HaciendasCopyToolStripMenuItem")
        Me.HaciendasCopyToolStripMenuItem.Name = "HaciendasCopyToolStripMenuItem"
        '
        'ToolStripSeparator4
        '
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'SettingsToolStripButton
        '
        resources.ApplyResources(Me.SettingsToolStripButton, "SettingsToolStripButton")
        Me.SettingsToolStripButton.Name = "SettingsToolStripButton"
        '
        'DeleteToolStripButton
        '
        resources.ApplyResources(Me.DeleteToolStripButton, "DeleteToolStripButton")
        Me.DeleteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        '
        'ToolStripButton1
        '
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmployersCopyToolStripMenuItem, Me.SocialSecuritysCopyToolStripMenuItem, Me.HaciendasCopyToolStripMenuItem1})
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'EmployersCopyToolStripMenuItem
        '
        resources.ApplyResources(Me.EmployersCopyToolStripMenuItem, "EmployersCopyToolStripMenuItem")
        Me.EmployersCopyToolStripMenuItem.Name = "EmployersCopyToolStripMenuItem"
        '
        'SocialSecuritysCopyToolStripMenuItem
        '
        resources.ApplyResources(Me.SocialSecuritysCopyToolStripMenuItem, "SocialSecuritysCopyToolStripMenuItem")
        Me.SocialSecuritysCopyToolStripMenuItem.Name = "SocialSecuritysCopyToolStripMenuItem"
        '
        'HaciendasCopyToolStripMenuItem1
        '
        resources.ApplyResources(Me.HaciendasCopyToolStripMenuItem1, "HaciendasCopyToolStripMenuItem1")
        Me.HaciendasCopyToolStripMenuItem1.Name = "HaciendasCopyToolStripMenuItem1"
        '
        'FormsDataGridView
        '
        resources.ApplyResources(Me.FormsDataGridView, "FormsDataGridView")
        Me.FormsDataGridView.AllowUserToAddRows = False
        Me.FormsDataGridView.AllowUserToDeleteRows = False
        Me.FormsDataGridView.AutoGenerateColumns = False
        Me.FormsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.FormsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FormsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FormsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.optSelected, Me.SocialSecurityNoCorr, Me.F499R2cW2cID, Me.CompleteNameDataGridViewTextBoxColumn, Me.ControlNumberCorrDataGridViewTextBoxColumn})
        Me.FormsDataGridView.DataSource = Me.TblF499R2cW2cGridViewBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FormsDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.FormsDataGridView.EnableHeadersVisualStyles = False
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
        'SocialSecurityNoCorr
        '
        Me.SocialSecurityNoCorr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.SocialSecurityNoCorr.DataPropertyName = "SocialSecurityNoCorr"
        resources.ApplyResources(Me.SocialSecurityNoCorr, "SocialSecurityNoCorr")
        Me.SocialSecurityNoCorr.Name = "SocialSecurityNoCorr"
        Me.SocialSecurityNoCorr.ReadOnly = True
        Me.SocialSecurityNoCorr.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SocialSecurityNoCorr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'F499R2cW2cID
        '
        Me.F499R2cW2cID.DataPropertyName = "F499R2cW2cID"
        resources.ApplyResources(Me.F499R2cW2cID, "F499R2cW2cID")
        Me.F499R2cW2cID.Name = "F499R2cW2cID"
        '
        'CompleteNameDataGridViewTextBoxColumn
        '
        Me.CompleteNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CompleteNameDataGridViewTextBoxColumn.DataPropertyName = "CompleteName"
        resources.ApplyResources(Me.CompleteNameDataGridViewTextBoxColumn, "CompleteNameDataGridViewTextBoxColumn")
        Me.CompleteNameDataGridViewTextBoxColumn.Name = "CompleteNameDataGridViewTextBoxColumn"
        Me.CompleteNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ControlNumberCorrDataGridViewTextBoxColumn
        '
        Me.ControlNumberCorrDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ControlNumberCorrDataGridViewTextBoxColumn.DataPropertyName = "ControlNumberCorr"
        resources.ApplyResources(Me.ControlNumberCorrDataGridViewTextBoxColumn, "ControlNumberCorrDataGridViewTextBoxColumn")
        Me.ControlNumberCorrDataGridViewTextBoxColumn.Name = "ControlNumberCorrDataGridViewTextBoxColumn"
        '
        'TblF499R2cW2cGridViewBindingSource
        '
        Me.TblF499R2cW2cGridViewBindingSource.DataMember = "tblF499R2cW2cGridView"
        Me.TblF499R2cW2cGridViewBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomPanel1
        '
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
        Me.CustomPanel1.BackColor = System.Drawing.Color.Empty
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.Empty
        Me.CustomPanel1.BackgroundImage = My.Resources.Resources.topbarbktile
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
        Me.BasicSearchPanel.BackgroundImage = My.Resources.Resources.topbarbktile
        Me.BasicSearchPanel.Controls.Add(Me.PictureBox1)
        Me.BasicSearchPanel.Controls.Add(Me.EmployeeSearchTextBox)
        Me.BasicSearchPanel.GradientMode = VALRENO.LinearGradientMode.Vertical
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
        resources.ApplyResources(Me.NavigateBarCaption1, "NavigateBarCaption1")
        Me.NavigateBarCaption1.Caption = "Form 499 R-2c / W-2c PR"
        Me.NavigateBarCaption1.CollapseMode = True
        Me.NavigateBarCaption1.Image = Nothing
        Me.NavigateBarCaption1.Name = "NavigateBarCaption1"
        '
        'ErrorLog1
        '
        Me.ErrorLog1.DataSetName = "ErrorLog"
        Me.ErrorLog1.EnforceConstraints = False
        Me.ErrorLog1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMoveLastItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorMoveNextItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorSeparator1
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorSeparator2
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'BindingNavigator1
        '
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TblF499R2cW2cGridViewBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator1.CountItemFormat = "de {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1})
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'BindingNavigatorCountItem1
        '
        resources.ApplyResources(Me.BindingNavigatorCountItem1, "BindingNavigatorCountItem1")
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        '
        'BindingNavigatorMoveFirstItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem1, "BindingNavigatorMoveFirstItem1")
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        '
        'BindingNavigatorMovePreviousItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem1, "BindingNavigatorMovePreviousItem1")
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        '
        'BindingNavigatorSeparator3
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator3, "BindingNavigatorSeparator3")
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        '
        'BindingNavigatorPositionItem1
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem1, "BindingNavigatorPositionItem1")
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        '
        'BindingNavigatorSeparator4
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator4, "BindingNavigatorSeparator4")
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        '
        'BindingNavigatorMoveNextItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem1, "BindingNavigatorMoveNextItem1")
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        '
        'BindingNavigatorMoveLastItem1
        '
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem1, "BindingNavigatorMoveLastItem1")
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        '
        'TblF499R2cW2cTableAdapter
        '
        Me.TblF499R2cW2cTableAdapter.ClearBeforeFill = True
        '
        'TblF499R2cW2cGridViewTableAdapter
        '
        Me.TblF499R2cW2cGridViewTableAdapter.ClearBeforeFill = True
        '
        'NavigationControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FormsDataGridView)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.FormToolStrip)
        Me.Controls.Add(Me.CustomPanel1)
        Me.Controls.Add(Me.BasicSearchPanel)
        Me.Controls.Add(Me.NavigateBarCaption1)
        Me.Name = "NavigationControl"
        Me.FormToolStrip.ResumeLayout(False)
        Me.FormToolStrip.PerformLayout()
        CType(Me.FormsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblF499R2cW2cGridViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel1.ResumeLayout(False)
        Me.BasicSearchPanel.ResumeLayout(False)
        Me.BasicSearchPanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorLog1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BasicSearchPanel As VALRENO.CustomPanel
    Friend WithEvents NavigateBarCaption1 As VALRENO.NavigationBar.NavigateBarCaption
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblF499R2cW2cTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF499R2cW2cTableAdapter
    Friend WithEvents ErrorLog1 As VALRENO.ErrorLog
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FormToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents CustomPanel1 As VALRENO.CustomPanel
    Friend WithEvents FormsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents EmployeeSearchTextBox As VALRENO.PromptedTextBox
    Friend WithEvents F4806BIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameCOl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblF499R2cW2cGridViewTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF499R2cW2cGridViewTableAdapter
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents TblF499R2cW2cGridViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SocialSecurityNo As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents F499R2CIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2CControlNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SettingsMEnuToolStripButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SettingsToolStripButton As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents EFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Validate499R2cW2cPRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents optSelected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SocialSecurityNoCorr As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents F499R2cW2cID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompleteNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ControlNumberCorrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HaciendasCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintSocialSecuritysCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintEmployersCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Export499R2cW2cToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents EmployersCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SocialSecuritysCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HaciendasCopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
