<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmControlNumbers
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
        Me.TblControlNumbersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblControlNumbersTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblControlNumbersTableAdapter()
        Me.RangesDataGridView = New System.Windows.Forms.DataGridView()
        Me.ControlFromColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControlToColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControlMaxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.TblControlNumbersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RangesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.TblControlNumbersBindingSource.DataMember = "tblControlNumbers"
        Me.TblControlNumbersBindingSource.DataSource = Me.DsClientData
        Me.RangesDataGridView.AutoGenerateColumns = False
        Me.RangesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ControlFromColumn, Me.ControlToColumn, Me.ControlMaxColumn})
        Me.RangesDataGridView.DataSource = Me.TblControlNumbersBindingSource
        Me.RangesDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.RangesDataGridView.Name = "RangesDataGridView"
        Me.RangesDataGridView.Size = New System.Drawing.Size(400, 200)
        Me.ControlFromColumn.DataPropertyName = "ControlFrom"
        Me.ControlFromColumn.HeaderText = "From"
        Me.ControlFromColumn.MaxInputLength = 9
        Me.ControlToColumn.DataPropertyName = "ControlTo"
        Me.ControlToColumn.HeaderText = "To"
        Me.ControlToColumn.MaxInputLength = 9
        Me.ControlMaxColumn.DataPropertyName = "ControlMax"
        Me.ControlMaxColumn.HeaderText = "Next number"
        Me.ControlMaxColumn.ReadOnly = True
        Me.btnSave.Location = New System.Drawing.Point(256, 222)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 25)
        Me.btnSave.Text = "Save"
        Me.btnCancel.Location = New System.Drawing.Point(337, 222)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(424, 259)
        Me.Controls.Add(Me.RangesDataGridView)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmControlNumbers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Control Numbers 480.7D"
        CType(Me.TblControlNumbersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RangesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblControlNumbersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblControlNumbersTableAdapter As GarmeVel.dsClientDataTableAdapters.tblControlNumbersTableAdapter
    Friend WithEvents RangesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ControlFromColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ControlToColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ControlMaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
