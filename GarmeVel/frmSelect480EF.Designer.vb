<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelect480EF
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpForms = New System.Windows.Forms.GroupBox()
        Me.chk4806A = New System.Windows.Forms.CheckBox()
        Me.chk4806B = New System.Windows.Forms.CheckBox()
        Me.chk4806C = New System.Windows.Forms.CheckBox()
        Me.chk4806D = New System.Windows.Forms.CheckBox()
        Me.chk4807C = New System.Windows.Forms.CheckBox()
        Me.chk4807D = New System.Windows.Forms.CheckBox()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpForms.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpForms
        '
        Me.grpForms.Controls.Add(Me.chk4806A)
        Me.grpForms.Controls.Add(Me.chk4806B)
        Me.grpForms.Controls.Add(Me.chk4806C)
        Me.grpForms.Controls.Add(Me.chk4806D)
        Me.grpForms.Controls.Add(Me.chk4807C)
        Me.grpForms.Controls.Add(Me.chk4807D)
        Me.grpForms.Location = New System.Drawing.Point(12, 12)
        Me.grpForms.Name = "grpForms"
        Me.grpForms.Size = New System.Drawing.Size(416, 200)
        Me.grpForms.TabIndex = 0
        Me.grpForms.TabStop = False
        Me.grpForms.Text = "Formularios"
        '
        'chk4806A
        '
        Me.chk4806A.Location = New System.Drawing.Point(16, 24)
        Me.chk4806A.Name = "chk4806A"
        Me.chk4806A.Size = New System.Drawing.Size(380, 24)
        Me.chk4806A.TabIndex = 0
        Me.chk4806A.Text = "480.6A"
        '
        'chk4806B
        '
        Me.chk4806B.Location = New System.Drawing.Point(16, 52)
        Me.chk4806B.Name = "chk4806B"
        Me.chk4806B.Size = New System.Drawing.Size(380, 24)
        Me.chk4806B.TabIndex = 1
        Me.chk4806B.Text = "480.6B"
        '
        'chk4806C
        '
        Me.chk4806C.Location = New System.Drawing.Point(16, 80)
        Me.chk4806C.Name = "chk4806C"
        Me.chk4806C.Size = New System.Drawing.Size(380, 24)
        Me.chk4806C.TabIndex = 2
        Me.chk4806C.Text = "480.6C"
        '
        'chk4806D
        '
        Me.chk4806D.Location = New System.Drawing.Point(16, 108)
        Me.chk4806D.Name = "chk4806D"
        Me.chk4806D.Size = New System.Drawing.Size(380, 24)
        Me.chk4806D.TabIndex = 3
        Me.chk4806D.Text = "480.6D"
        '
        'chk4807C
        '
        Me.chk4807C.Location = New System.Drawing.Point(16, 136)
        Me.chk4807C.Name = "chk4807C"
        Me.chk4807C.Size = New System.Drawing.Size(380, 24)
        Me.chk4807C.TabIndex = 4
        Me.chk4807C.Text = "480.7C"
        '
        'chk4807D
        '
        Me.chk4807D.Location = New System.Drawing.Point(16, 164)
        Me.chk4807D.Name = "chk4807D"
        Me.chk4807D.Size = New System.Drawing.Size(380, 24)
        Me.chk4807D.TabIndex = 5
        Me.chk4807D.Text = "480.7D"
        '
        'lblNote
        '
        Me.lblNote.Location = New System.Drawing.Point(12, 220)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(416, 36)
        Me.lblNote.TabIndex = 1
        Me.lblNote.Text = "El resumen 480.5 de cada formulario se incluye en F4805Y11.txt."
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(196, 264)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(112, 28)
        Me.btnCreate.TabIndex = 2
        Me.btnCreate.Text = "Crear archivos"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(316, 264)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 28)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Cerrar"
        '
        'frmSelect480EF
        '
        Me.AcceptButton = Me.btnCreate
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(440, 304)
        Me.Controls.Add(Me.grpForms)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelect480EF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Radicación Electrónica 480"
        Me.grpForms.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpForms As System.Windows.Forms.GroupBox
    Friend WithEvents chk4806A As System.Windows.Forms.CheckBox
    Friend WithEvents chk4806B As System.Windows.Forms.CheckBox
    Friend WithEvents chk4806C As System.Windows.Forms.CheckBox
    Friend WithEvents chk4806D As System.Windows.Forms.CheckBox
    Friend WithEvents chk4807C As System.Windows.Forms.CheckBox
    Friend WithEvents chk4807D As System.Windows.Forms.CheckBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
