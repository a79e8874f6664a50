<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblOptions = New System.Windows.Forms.Label()
        Me.lblSelected = New System.Windows.Forms.Label()
        Me.lstOptions = New System.Windows.Forms.ListBox()
        Me.lstSelected = New System.Windows.Forms.ListBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.lblOptions.Location = New System.Drawing.Point(12, 9)
        Me.lblOptions.Size = New System.Drawing.Size(150, 18)
        Me.lblOptions.Text = "Fields"
        Me.lblSelected.Location = New System.Drawing.Point(232, 9)
        Me.lblSelected.Size = New System.Drawing.Size(150, 18)
        Me.lblSelected.Text = "Sort by (in order)"
        Me.lstOptions.Location = New System.Drawing.Point(12, 30)
        Me.lstOptions.Size = New System.Drawing.Size(160, 160)
        Me.lstSelected.Location = New System.Drawing.Point(232, 30)
        Me.lstSelected.Size = New System.Drawing.Size(160, 160)
        Me.btnAdd.Location = New System.Drawing.Point(180, 80)
        Me.btnAdd.Size = New System.Drawing.Size(45, 25)
        Me.btnAdd.Text = ">"
        Me.btnRemove.Location = New System.Drawing.Point(180, 112)
        Me.btnRemove.Size = New System.Drawing.Size(45, 25)
        Me.btnRemove.Text = "<"
        Me.btnSave.Location = New System.Drawing.Point(236, 200)
        Me.btnSave.Size = New System.Drawing.Size(75, 25)
        Me.btnSave.Text = "Save"
        Me.btnCancel.Location = New System.Drawing.Point(317, 200)
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(404, 237)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblOptions, Me.lblSelected, Me.lstOptions, Me.lstSelected, Me.btnAdd, Me.btnRemove, Me.btnSave, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sort settings 480.7D"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents lblOptions As System.Windows.Forms.Label
    Friend WithEvents lblSelected As System.Windows.Forms.Label
    Friend WithEvents lstOptions As System.Windows.Forms.ListBox
    Friend WithEvents lstSelected As System.Windows.Forms.ListBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
