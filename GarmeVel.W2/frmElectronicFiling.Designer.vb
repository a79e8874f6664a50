<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmElectronicFiling
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblDestination = New System.Windows.Forms.Label()
        Me.btnSSA = New System.Windows.Forms.Button()
        Me.btnHacienda = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblDestination
        '
        Me.lblDestination.Location = New System.Drawing.Point(12, 12)
        Me.lblDestination.Name = "lblDestination"
        Me.lblDestination.Size = New System.Drawing.Size(360, 20)
        Me.lblDestination.Text = "Create the electronic file for:"
        '
        'btnSSA
        '
        Me.btnSSA.Location = New System.Drawing.Point(12, 40)
        Me.btnSSA.Name = "btnSSA"
        Me.btnSSA.Size = New System.Drawing.Size(360, 30)
        Me.btnSSA.TabIndex = 0
        Me.btnSSA.Text = "Social Security Administration"
        '
        'btnHacienda
        '
        Me.btnHacienda.Location = New System.Drawing.Point(12, 76)
        Me.btnHacienda.Name = "btnHacienda"
        Me.btnHacienda.Size = New System.Drawing.Size(360, 30)
        Me.btnHacienda.TabIndex = 1
        Me.btnHacienda.Text = "Department of the Treasury"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(297, 118)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        '
        'frmElectronicFiling
        '
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(384, 155)
        Me.Controls.Add(Me.lblDestination)
        Me.Controls.Add(Me.btnSSA)
        Me.Controls.Add(Me.btnHacienda)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmElectronicFiling"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Electronic Filing"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents lblDestination As System.Windows.Forms.Label
    Friend WithEvents btnSSA As System.Windows.Forms.Button
    Friend WithEvents btnHacienda As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
