<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlWizardSubItem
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
        Me.MainTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.SubItemLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.DotLabel = New System.Windows.Forms.Label()
        Me.MainTableLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTableLayoutPanel
        '
        Me.MainTableLayoutPanel.ColumnCount = 2
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MainTableLayoutPanel.Controls.Add(Me.SubItemLinkLabel, 1, 0)
        Me.MainTableLayoutPanel.Controls.Add(Me.DotLabel, 0, 0)
        Me.MainTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTableLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainTableLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.MainTableLayoutPanel.Name = "MainTableLayoutPanel"
        Me.MainTableLayoutPanel.RowCount = 1
        Me.MainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainTableLayoutPanel.Size = New System.Drawing.Size(206, 20)
        Me.MainTableLayoutPanel.TabIndex = 0
        '
        'SubItemLinkLabel
        '
        Me.SubItemLinkLabel.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.SubItemLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SubItemLinkLabel.AutoSize = True
        Me.SubItemLinkLabel.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.SubItemLinkLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubItemLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.SubItemLinkLabel.LinkColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.SubItemLinkLabel.Location = New System.Drawing.Point(19, 2)
        Me.SubItemLinkLabel.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.SubItemLinkLabel.Name = "SubItemLinkLabel"
        Me.SubItemLinkLabel.Size = New System.Drawing.Size(35, 16)
        Me.SubItemLinkLabel.TabIndex = 1
        Me.SubItemLinkLabel.TabStop = True
        Me.SubItemLinkLabel.Text = "Text"
        Me.SubItemLinkLabel.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        '
        'DotLabel
        '
        Me.DotLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.DotLabel.AutoSize = True
        Me.DotLabel.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DotLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.DotLabel.Location = New System.Drawing.Point(3, 2)
        Me.DotLabel.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.DotLabel.Name = "DotLabel"
        Me.DotLabel.Size = New System.Drawing.Size(16, 16)
        Me.DotLabel.TabIndex = 2
        Me.DotLabel.Text = ChrW(159) & ChrW(159) & "●"
        '
        'ctrlWizardSubItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.MainTableLayoutPanel)
        Me.Name = "ctrlWizardSubItem"
        Me.Size = New System.Drawing.Size(206, 20)
        Me.MainTableLayoutPanel.ResumeLayout(False)
        Me.MainTableLayoutPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SubItemLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents DotLabel As System.Windows.Forms.Label

End Class
