<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlFileOpened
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
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.BottomPanel = New System.Windows.Forms.Panel
        Me.OpenInNewWinButton = New System.Windows.Forms.Button
        Me.DemoPanel = New System.Windows.Forms.Panel
        Me.BottomPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 38)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(757, 504)
        Me.MainPanel.TabIndex = 0
        '
        'BottomPanel
        '
        Me.BottomPanel.Controls.Add(Me.OpenInNewWinButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 542)
        Me.BottomPanel.Name = "BottomPanel"
        Me.BottomPanel.Size = New System.Drawing.Size(757, 29)
        Me.BottomPanel.TabIndex = 1
        '
        'OpenInNewWinButton
        '
        Me.OpenInNewWinButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OpenInNewWinButton.Location = New System.Drawing.Point(12, 3)
        Me.OpenInNewWinButton.Name = "OpenInNewWinButton"
        Me.OpenInNewWinButton.Size = New System.Drawing.Size(122, 23)
        Me.OpenInNewWinButton.TabIndex = 6
        Me.OpenInNewWinButton.Text = "Open in Window"
        Me.OpenInNewWinButton.UseVisualStyleBackColor = True
        '
        'DemoPanel
        '
        Me.DemoPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DemoPanel.Location = New System.Drawing.Point(0, 0)
        Me.DemoPanel.Name = "DemoPanel"
        Me.DemoPanel.Size = New System.Drawing.Size(757, 38)
        Me.DemoPanel.TabIndex = 2
        Me.DemoPanel.Visible = False
        '
        'ctrlFileOpened
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.DemoPanel)
        Me.Controls.Add(Me.BottomPanel)
        Me.Name = "ctrlFileOpened"
        Me.Size = New System.Drawing.Size(757, 571)
        Me.BottomPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Public WithEvents OpenInNewWinButton As System.Windows.Forms.Button
    Friend WithEvents DemoPanel As System.Windows.Forms.Panel

End Class
