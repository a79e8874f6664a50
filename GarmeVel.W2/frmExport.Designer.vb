<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExport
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
        Me.btnExport = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBoxExt1 = New VALRENO.Forms.GroupBoxExt
        Me.txtLike = New System.Windows.Forms.TextBox
        Me.GroupBoxExt1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(182, 127)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 0
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(263, 127)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Cancel"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBoxExt1
        '
        Me.GroupBoxExt1.Controls.Add(Me.txtLike)
        Me.GroupBoxExt1.Location = New System.Drawing.Point(8, 34)
        Me.GroupBoxExt1.Name = "GroupBoxExt1"
        Me.GroupBoxExt1.SelectedValue = Nothing
        Me.GroupBoxExt1.Size = New System.Drawing.Size(330, 48)
        Me.GroupBoxExt1.TabIndex = 3
        Me.GroupBoxExt1.TabStop = False
        Me.GroupBoxExt1.Text = "Employee Number Like"
        '
        'txtLike
        '
        Me.txtLike.Location = New System.Drawing.Point(6, 20)
        Me.txtLike.Name = "txtLike"
        Me.txtLike.Size = New System.Drawing.Size(318, 20)
        Me.txtLike.TabIndex = 0
        '
        'frmExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 162)
        Me.Controls.Add(Me.GroupBoxExt1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnExport)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(358, 196)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(358, 196)
        Me.Name = "frmExport"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export Settings"
        Me.GroupBoxExt1.ResumeLayout(False)
        Me.GroupBoxExt1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBoxExt1 As VALRENO.Forms.GroupBoxExt
    Friend WithEvents txtLike As System.Windows.Forms.TextBox
End Class
