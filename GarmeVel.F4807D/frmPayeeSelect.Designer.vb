<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayeeSelect
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.TblPayeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPayeesTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblPayeesTableAdapter()
        Me.TblPayeesDataGridView = New System.Windows.Forms.DataGridView()
        Me.optSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SocialSecurityNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SearchLabel = New System.Windows.Forms.Label()
        Me.EmployeeSearchTextBox = New System.Windows.Forms.TextBox()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.TblPayeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPayeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.TblPayeesBindingSource.DataMember = "tblPayees"
        Me.TblPayeesBindingSource.DataSource = Me.DsClientData
        Me.SearchLabel.Location = New System.Drawing.Point(12, 15)
        Me.SearchLabel.Size = New System.Drawing.Size(60, 20)
        Me.SearchLabel.Text = "Search:"
        Me.EmployeeSearchTextBox.Location = New System.Drawing.Point(75, 12)
        Me.EmployeeSearchTextBox.Name = "EmployeeSearchTextBox"
        Me.EmployeeSearchTextBox.Size = New System.Drawing.Size(220, 20)
        Me.TblPayeesDataGridView.AllowUserToAddRows = False
        Me.TblPayeesDataGridView.AutoGenerateColumns = False
        Me.TblPayeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.optSelect, Me.NameColumn, Me.SocialSecurityNoColumn})
        Me.TblPayeesDataGridView.DataSource = Me.TblPayeesBindingSource
        Me.TblPayeesDataGridView.Location = New System.Drawing.Point(12, 40)
        Me.TblPayeesDataGridView.Name = "TblPayeesDataGridView"
        Me.TblPayeesDataGridView.Size = New System.Drawing.Size(460, 260)
        Me.optSelect.HeaderText = "Select"
        Me.optSelect.Name = "optSelect"
        Me.optSelect.Width = 50
        Me.NameColumn.DataPropertyName = "Name"
        Me.NameColumn.HeaderText = "Name"
        Me.NameColumn.ReadOnly = True
        Me.NameColumn.Width = 250
        Me.SocialSecurityNoColumn.DataPropertyName = "SocialSecurityNo"
        Me.SocialSecurityNoColumn.HeaderText = "Social Security No."
        Me.SocialSecurityNoColumn.ReadOnly = True
        Me.btnSelectAll.Location = New System.Drawing.Point(12, 310)
        Me.btnSelectAll.Size = New System.Drawing.Size(90, 25)
        Me.btnSelectAll.Text = "Select All"
        Me.btnAdd.Location = New System.Drawing.Point(316, 310)
        Me.btnAdd.Size = New System.Drawing.Size(75, 25)
        Me.btnAdd.Text = "Add"
        Me.btnCancel.Location = New System.Drawing.Point(397, 310)
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(484, 347)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.SearchLabel, Me.EmployeeSearchTextBox, Me.TblPayeesDataGridView, Me.btnSelectAll, Me.btnAdd, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmPayeeSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New 480.7D for existing payees"
        CType(Me.TblPayeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPayeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblPayeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPayeesTableAdapter As GarmeVel.dsClientDataTableAdapters.tblPayeesTableAdapter
    Friend WithEvents TblPayeesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents optSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SocialSecurityNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SearchLabel As System.Windows.Forms.Label
    Friend WithEvents EmployeeSearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
