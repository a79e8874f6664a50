<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintSettings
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
        Me.GroupBoxExt1 = New VALRENO.Forms.GroupBoxExt()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButtonExt2 = New VALRENO.Forms.RadioButtonExt()
        Me.RadioButtonExt1 = New VALRENO.Forms.RadioButtonExt()
        Me.RadioButtonExt3 = New VALRENO.Forms.RadioButtonExt()
        Me.GroupBoxExt1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxExt1
        '
        Me.GroupBoxExt1.Controls.Add(Me.RadioButtonExt3)
        Me.GroupBoxExt1.Controls.Add(Me.Label1)
        Me.GroupBoxExt1.Controls.Add(Me.RadioButtonExt2)
        Me.GroupBoxExt1.Controls.Add(Me.RadioButtonExt1)
        Me.GroupBoxExt1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", My.MySettings.Default, "DuplexPrintingINFO", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBoxExt1.Location = New System.Drawing.Point(47, 19)
        Me.GroupBoxExt1.Name = "GroupBoxExt1"
        Me.GroupBoxExt1.SelectedValue = My.MySettings.Default.DuplexPrintingINFO
        Me.GroupBoxExt1.Size = New System.Drawing.Size(267, 144)
        Me.GroupBoxExt1.TabIndex = 0
        Me.GroupBoxExt1.TabStop = False
        Me.GroupBoxExt1.Text = "Report Type"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select the type of Report for printing:"
        '
        'RadioButtonExt2
        '
        Me.RadioButtonExt2.AutoSize = True
        Me.RadioButtonExt2.Location = New System.Drawing.Point(48, 69)
        Me.RadioButtonExt2.Name = "RadioButtonExt2"
        Me.RadioButtonExt2.Size = New System.Drawing.Size(93, 17)
        Me.RadioButtonExt2.TabIndex = 1
        Me.RadioButtonExt2.Text = "Duplex Report"
        Me.RadioButtonExt2.UseVisualStyleBackColor = True
        Me.RadioButtonExt2.Value = "Duplex"
        '
        'RadioButtonExt1
        '
        Me.RadioButtonExt1.AutoSize = True
        Me.RadioButtonExt1.Checked = True
        Me.RadioButtonExt1.Location = New System.Drawing.Point(48, 42)
        Me.RadioButtonExt1.Name = "RadioButtonExt1"
        Me.RadioButtonExt1.Size = New System.Drawing.Size(89, 17)
        Me.RadioButtonExt1.TabIndex = 0
        Me.RadioButtonExt1.TabStop = True
        Me.RadioButtonExt1.Text = "Single Report"
        Me.RadioButtonExt1.UseVisualStyleBackColor = True
        Me.RadioButtonExt1.Value = "Single"
        '
        'RadioButtonExt3
        '
        Me.RadioButtonExt3.AutoSize = True
        Me.RadioButtonExt3.Location = New System.Drawing.Point(48, 99)
        Me.RadioButtonExt3.Name = "RadioButtonExt3"
        Me.RadioButtonExt3.Size = New System.Drawing.Size(122, 17)
        Me.RadioButtonExt3.TabIndex = 3
        Me.RadioButtonExt3.Text = "Duplex Legal Report"
        Me.RadioButtonExt3.UseVisualStyleBackColor = True
        Me.RadioButtonExt3.Value = "DuplexLegal"
        '
        'PrintSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBoxExt1)
        Me.Name = "PrintSettings"
        Me.Size = New System.Drawing.Size(344, 180)
        Me.GroupBoxExt1.ResumeLayout(False)
        Me.GroupBoxExt1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxExt1 As VALRENO.Forms.GroupBoxExt
    Friend WithEvents RadioButtonExt2 As VALRENO.Forms.RadioButtonExt
    Friend WithEvents RadioButtonExt1 As VALRENO.Forms.RadioButtonExt
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonExt3 As VALRENO.Forms.RadioButtonExt

End Class
