<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayeeSelectCorr
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayeeSelectCorr))
        Me.TblPayeesDataGridView = New System.Windows.Forms.DataGridView
        Me.optSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.BasicSearchPanel = New VALRENO.CustomPanel
        Me.lnkViewDetails = New System.Windows.Forms.LinkLabel
        Me.EmployeeSearchTextBox = New VALRENO.PromptedTextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.TblF4807D_NoCorrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData
        Me.SocialSecurityNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeAddress1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeAddress2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeCityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeStateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeZipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ControlNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblF4807D_NoCorrTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4807D_NoCorrTableAdapter
        Me.TblF4807DcTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4807DcTableAdapter
        CType(Me.TblPayeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BasicSearchPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.TblF4807D_NoCorrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblPayeesDataGridView
        '
        Me.TblPayeesDataGridView.AllowUserToAddRows = False
        Me.TblPayeesDataGridView.AllowUserToDeleteRows = False
        Me.TblPayeesDataGridView.AutoGenerateColumns = False
        Me.TblPayeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.optSelect, Me.SocialSecurityNoDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.PayeeAddress1DataGridViewTextBoxColumn, Me.PayeeAddress2DataGridViewTextBoxColumn, Me.PayeeCityDataGridViewTextBoxColumn, Me.PayeeStateDataGridViewTextBoxColumn, Me.PayeeZipDataGridViewTextBoxColumn, Me.ControlNoDataGridViewTextBoxColumn})
        Me.TblPayeesDataGridView.DataSource = Me.TblF4807D_NoCorrBindingSource
        resources.ApplyResources(Me.TblPayeesDataGridView, "TblPayeesDataGridView")
        Me.TblPayeesDataGridView.Name = "TblPayeesDataGridView"
        Me.TblPayeesDataGridView.RowHeadersVisible = False
        '
        'optSelect
        '
        Me.optSelect.DataPropertyName = "Selected"
        resources.ApplyResources(Me.optSelect, "optSelect")
        Me.optSelect.Name = "optSelect"
        '
        'BasicSearchPanel
        '
        resources.ApplyResources(Me.BasicSearchPanel, "BasicSearchPanel")
        Me.BasicSearchPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.BasicSearchPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.BasicSearchPanel.Controls.Add(Me.lnkViewDetails)
        Me.BasicSearchPanel.Controls.Add(Me.EmployeeSearchTextBox)
        Me.BasicSearchPanel.Controls.Add(Me.PictureBox1)
        Me.BasicSearchPanel.GradientMode = VALRENO.LinearGradientMode.Horizontal
        Me.BasicSearchPanel.Name = "BasicSearchPanel"
        '
        'lnkViewDetails
        '
        resources.ApplyResources(Me.lnkViewDetails, "lnkViewDetails")
        Me.lnkViewDetails.Name = "lnkViewDetails"
        Me.lnkViewDetails.TabStop = True
        '
        'EmployeeSearchTextBox
        '
        Me.EmployeeSearchTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployeeSearchTextBox.DrawPrompted = True
        Me.EmployeeSearchTextBox.FocusSelect = True
        resources.ApplyResources(Me.EmployeeSearchTextBox, "EmployeeSearchTextBox")
        Me.EmployeeSearchTextBox.Name = "EmployeeSearchTextBox"
        Me.EmployeeSearchTextBox.PromptedFont = New System.Drawing.Font("Verdana", 8.0!)
        Me.EmployeeSearchTextBox.PromptedForeColor = System.Drawing.SystemColors.GrayText
        Me.EmployeeSearchTextBox.PromptedText = "Search"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ZoomHS
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnSelectAll
        '
        resources.ApplyResources(Me.btnSelectAll, "btnSelectAll")
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.BindingSource = Me.TblF4807D_NoCorrBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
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
        'TblF4807D_NoCorrBindingSource
        '
        Me.TblF4807D_NoCorrBindingSource.DataMember = "tblF4807D_NoCorr"
        Me.TblF4807D_NoCorrBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SocialSecurityNoDataGridViewTextBoxColumn
        '
        Me.SocialSecurityNoDataGridViewTextBoxColumn.DataPropertyName = "SocialSecurityNo"
        resources.ApplyResources(Me.SocialSecurityNoDataGridViewTextBoxColumn, "SocialSecurityNoDataGridViewTextBoxColumn")
        Me.SocialSecurityNoDataGridViewTextBoxColumn.Name = "SocialSecurityNoDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameDataGridViewTextBoxColumn, "NameDataGridViewTextBoxColumn")
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'PayeeAddress1DataGridViewTextBoxColumn
        '
        Me.PayeeAddress1DataGridViewTextBoxColumn.DataPropertyName = "PayeeAddress1"
        resources.ApplyResources(Me.PayeeAddress1DataGridViewTextBoxColumn, "PayeeAddress1DataGridViewTextBoxColumn")
        Me.PayeeAddress1DataGridViewTextBoxColumn.Name = "PayeeAddress1DataGridViewTextBoxColumn"
        '
        'PayeeAddress2DataGridViewTextBoxColumn
        '
        Me.PayeeAddress2DataGridViewTextBoxColumn.DataPropertyName = "PayeeAddress2"
        resources.ApplyResources(Me.PayeeAddress2DataGridViewTextBoxColumn, "PayeeAddress2DataGridViewTextBoxColumn")
        Me.PayeeAddress2DataGridViewTextBoxColumn.Name = "PayeeAddress2DataGridViewTextBoxColumn"
        '
        'PayeeCityDataGridViewTextBoxColumn
        '
        Me.PayeeCityDataGridViewTextBoxColumn.DataPropertyName = "PayeeCity"
        resources.ApplyResources(Me.PayeeCityDataGridViewTextBoxColumn, "PayeeCityDataGridViewTextBoxColumn")
        Me.PayeeCityDataGridViewTextBoxColumn.Name = "PayeeCityDataGridViewTextBoxColumn"
        '
        'PayeeStateDataGridViewTextBoxColumn
        '
        Me.PayeeStateDataGridViewTextBoxColumn.DataPropertyName = "PayeeState"
        resources.ApplyResources(Me.PayeeStateDataGridViewTextBoxColumn, "PayeeStateDataGridViewTextBoxColumn")
        Me.PayeeStateDataGridViewTextBoxColumn.Name = "PayeeStateDataGridViewTextBoxColumn"
        '
        'PayeeZipDataGridViewTextBoxColumn
        '
        Me.PayeeZipDataGridViewTextBoxColumn.DataPropertyName = "PayeeZip"
        resources.ApplyResources(Me.PayeeZipDataGridViewTextBoxColumn, "PayeeZipDataGridViewTextBoxColumn")
        Me.PayeeZipDataGridViewTextBoxColumn.Name = "PayeeZipDataGridViewTextBoxColumn"
        '
        'ControlNoDataGridViewTextBoxColumn
        '
        Me.ControlNoDataGridViewTextBoxColumn.DataPropertyName = "ControlNo"
        resources.ApplyResources(Me.ControlNoDataGridViewTextBoxColumn, "ControlNoDataGridViewTextBoxColumn")
        Me.ControlNoDataGridViewTextBoxColumn.Name = "ControlNoDataGridViewTextBoxColumn"
        '
        'TblF4807D_NoCorrTableAdapter
        '
        Me.TblF4807D_NoCorrTableAdapter.ClearBeforeFill = True
        '
        'TblF4807DcTableAdapter
        '
        Me.TblF4807DcTableAdapter.ClearBeforeFill = True
        '
        'frmPayeeSelectCorr
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TblPayeesDataGridView)
        Me.Controls.Add(Me.BasicSearchPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPayeeSelectCorr"
        Me.ShowIcon = False
        CType(Me.TblPayeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BasicSearchPanel.ResumeLayout(False)
        Me.BasicSearchPanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.TblF4807D_NoCorrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblPayeesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BasicSearchPanel As VALRENO.CustomPanel
    Friend WithEvents EmployeeSearchTextBox As VALRENO.PromptedTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents TblF4807D_NoCorrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF4807D_NoCorrTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4807D_NoCorrTableAdapter
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents lnkViewDetails As System.Windows.Forms.LinkLabel
    Friend WithEvents TblF4807DcTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4807DcTableAdapter
    Friend WithEvents optSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SocialSecurityNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeAddress1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeAddress2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeCityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeStateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeZipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AcctNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OptFormDistDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OptPlanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid14EDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid13DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid14ADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid14BDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid14CDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid14DDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DistributionCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ControlNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
