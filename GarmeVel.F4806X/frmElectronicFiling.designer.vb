<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmElectronicFiling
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
        Me.chk4806A = New System.Windows.Forms.CheckBox()
        Me.chk4806B = New System.Windows.Forms.CheckBox()
        Me.chk4806C = New System.Windows.Forms.CheckBox()
        Me.chk4806D = New System.Windows.Forms.CheckBox()
        Me.DividerLabel1 = New VALRENO.Forms.DividerLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 9)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(231, 13)
        Label1.TabIndex = 1
        Label1.Text = "Select the returns you want to electronically file:"
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(12, 150)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(235, 30)
        Label2.TabIndex = 6
        Label2.Text = "NOTE: The 480.5 summary return will be automatically created in your electronic " & _
            "File."
        '
        'chk4806A
        '
        Me.chk4806A.AutoSize = True
        Me.chk4806A.Location = New System.Drawing.Point(38, 40)
        Me.chk4806A.Name = "chk4806A"
        Me.chk4806A.Size = New System.Drawing.Size(60, 17)
        Me.chk4806A.TabIndex = 0
        Me.chk4806A.Text = "480.6A"
        Me.chk4806A.UseVisualStyleBackColor = True
        '
        'chk4806B
        '
        Me.chk4806B.AutoSize = True
        Me.chk4806B.Location = New System.Drawing.Point(38, 75)
        Me.chk4806B.Name = "chk4806B"
        Me.chk4806B.Size = New System.Drawing.Size(60, 17)
        Me.chk4806B.TabIndex = 2
        Me.chk4806B.Text = "480.6B"
        Me.chk4806B.UseVisualStyleBackColor = True
        '
        'chk4806C
        '
        Me.chk4806C.AutoSize = True
        Me.chk4806C.Location = New System.Drawing.Point(136, 40)
        Me.chk4806C.Name = "chk4806C"
        Me.chk4806C.Size = New System.Drawing.Size(60, 17)
        Me.chk4806C.TabIndex = 3
        Me.chk4806C.Text = "480.6C"
        Me.chk4806C.UseVisualStyleBackColor = True
        '
        'chk4806D
        '
        Me.chk4806D.AutoSize = True
        Me.chk4806D.Location = New System.Drawing.Point(136, 75)
        Me.chk4806D.Name = "chk4806D"
        Me.chk4806D.Size = New System.Drawing.Size(61, 17)
        Me.chk4806D.TabIndex = 4
        Me.chk4806D.Text = "480.6D"
        Me.chk4806D.UseVisualStyleBackColor = True
        '
        'DividerLabel1
        '
        Me.DividerLabel1.Line3DStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.DividerLabel1.LineColor = System.Drawing.Color.Black
        Me.DividerLabel1.LineStyle = VALRENO.Forms.DividerLabel.LineStyleTypes.Dash
        Me.DividerLabel1.LineWidth = 1
        Me.DividerLabel1.Location = New System.Drawing.Point(12, 110)
        Me.DividerLabel1.Name = "DividerLabel1"
        Me.DividerLabel1.Size = New System.Drawing.Size(235, 11)
        Me.DividerLabel1.Spacing = 0
        Me.DividerLabel1.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(136, 124)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button2.Location = New System.Drawing.Point(38, 124)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Create File"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'frmElectronicFiling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(259, 183)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.DividerLabel1)
        Me.Controls.Add(Me.chk4806D)
        Me.Controls.Add(Me.chk4806C)
        Me.Controls.Add(Me.chk4806B)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.chk4806A)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmElectronicFiling"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Electronic Filing"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chk4806A As System.Windows.Forms.CheckBox
    Friend WithEvents chk4806B As System.Windows.Forms.CheckBox
    Friend WithEvents chk4806C As System.Windows.Forms.CheckBox
    Friend WithEvents chk4806D As System.Windows.Forms.CheckBox
    Friend WithEvents DividerLabel1 As VALRENO.Forms.DividerLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
