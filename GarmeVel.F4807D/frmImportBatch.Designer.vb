<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportBatch
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BatchesDataGridView = New System.Windows.Forms.DataGridView()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        CType(Me.BatchesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.BatchesDataGridView.AllowUserToAddRows = False
        Me.BatchesDataGridView.ReadOnly = True
        Me.BatchesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BatchesDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.BatchesDataGridView.Name = "BatchesDataGridView"
        Me.BatchesDataGridView.Size = New System.Drawing.Size(400, 200)
        Me.btnDelete.Location = New System.Drawing.Point(12, 222)
        Me.btnDelete.Size = New System.Drawing.Size(100, 25)
        Me.btnDelete.Text = "Delete batch"
        Me.btnClose.Location = New System.Drawing.Point(337, 222)
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "Close"
        Me.ClientSize = New System.Drawing.Size(424, 259)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BatchesDataGridView, Me.btnDelete, Me.btnClose})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmImportBatch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import batches 480.7D"
        CType(Me.BatchesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents BatchesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
