<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlRecentFileItem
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
        Me.components = New System.ComponentModel.Container
        Me.RecentFileItemTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.FileName = New System.Windows.Forms.LinkLabel
        Me.PropertiesContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PushPinImage = New System.Windows.Forms.PictureBox
        Me.PropertiesImage = New System.Windows.Forms.PictureBox
        Me.ModuleFileIcon = New System.Windows.Forms.PictureBox
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemoveFromListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecentFileItemTableLayoutPanel.SuspendLayout()
        Me.PropertiesContextMenuStrip.SuspendLayout()
        CType(Me.PushPinImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropertiesImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModuleFileIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RecentFileItemTableLayoutPanel
        '
        Me.RecentFileItemTableLayoutPanel.AutoSize = True
        Me.RecentFileItemTableLayoutPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RecentFileItemTableLayoutPanel.ColumnCount = 4
        Me.RecentFileItemTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.RecentFileItemTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.RecentFileItemTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RecentFileItemTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.RecentFileItemTableLayoutPanel.Controls.Add(Me.PushPinImage, 0, 0)
        Me.RecentFileItemTableLayoutPanel.Controls.Add(Me.FileName, 2, 0)
        Me.RecentFileItemTableLayoutPanel.Controls.Add(Me.PropertiesImage, 3, 0)
        Me.RecentFileItemTableLayoutPanel.Controls.Add(Me.ModuleFileIcon, 1, 0)
        Me.RecentFileItemTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentFileItemTableLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.RecentFileItemTableLayoutPanel.Name = "RecentFileItemTableLayoutPanel"
        Me.RecentFileItemTableLayoutPanel.RowCount = 1
        Me.RecentFileItemTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.RecentFileItemTableLayoutPanel.Size = New System.Drawing.Size(330, 34)
        Me.RecentFileItemTableLayoutPanel.TabIndex = 0
        '
        'FileName
        '
        Me.FileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FileName.Location = New System.Drawing.Point(53, 0)
        Me.FileName.Name = "FileName"
        Me.FileName.Size = New System.Drawing.Size(248, 34)
        Me.FileName.TabIndex = 1
        Me.FileName.TabStop = True
        Me.FileName.Text = "File Name"
        Me.FileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PropertiesContextMenuStrip
        '
        Me.PropertiesContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.OpenFolderToolStripMenuItem, Me.RemoveFromListToolStripMenuItem})
        Me.PropertiesContextMenuStrip.Name = "PropertiesContextMenuStrip"
        Me.PropertiesContextMenuStrip.Size = New System.Drawing.Size(168, 70)
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(20, 23)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PushPinImage
        '
        Me.PushPinImage.Image = My.Resources.Resources.PushpinHS
        Me.PushPinImage.Location = New System.Drawing.Point(3, 3)
        Me.PushPinImage.Name = "PushPinImage"
        Me.PushPinImage.Size = New System.Drawing.Size(20, 23)
        Me.PushPinImage.TabIndex = 0
        Me.PushPinImage.TabStop = False
        '
        'PropertiesImage
        '
        Me.PropertiesImage.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PropertiesImage.ContextMenuStrip = Me.PropertiesContextMenuStrip
        Me.PropertiesImage.Image = My.Resources.Resources.Properties
        Me.PropertiesImage.Location = New System.Drawing.Point(307, 6)
        Me.PropertiesImage.Name = "PropertiesImage"
        Me.PropertiesImage.Size = New System.Drawing.Size(20, 21)
        Me.PropertiesImage.TabIndex = 2
        Me.PropertiesImage.TabStop = False
        '
        'ModuleFileIcon
        '
        Me.ModuleFileIcon.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ModuleFileIcon.Image = My.Resources.Resources.indvtaxsmallicon
        Me.ModuleFileIcon.Location = New System.Drawing.Point(29, 3)
        Me.ModuleFileIcon.Name = "ModuleFileIcon"
        Me.ModuleFileIcon.Size = New System.Drawing.Size(18, 27)
        Me.ModuleFileIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ModuleFileIcon.TabIndex = 3
        Me.ModuleFileIcon.TabStop = False
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = My.Resources.Resources.CopyHS
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'OpenFolderToolStripMenuItem
        '
        Me.OpenFolderToolStripMenuItem.Image = My.Resources.Resources.openfolderHS
        Me.OpenFolderToolStripMenuItem.Name = "OpenFolderToolStripMenuItem"
        Me.OpenFolderToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.OpenFolderToolStripMenuItem.Text = "Open Folder"
        '
        'RemoveFromListToolStripMenuItem
        '
        Me.RemoveFromListToolStripMenuItem.Image = My.Resources.Resources.DeleteHS
        Me.RemoveFromListToolStripMenuItem.Name = "RemoveFromListToolStripMenuItem"
        Me.RemoveFromListToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RemoveFromListToolStripMenuItem.Text = "Remove from List"
        '
        'ctrlRecentFileItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.RecentFileItemTableLayoutPanel)
        Me.Name = "ctrlRecentFileItem"
        Me.Size = New System.Drawing.Size(330, 34)
        Me.RecentFileItemTableLayoutPanel.ResumeLayout(False)
        Me.RecentFileItemTableLayoutPanel.PerformLayout()
        Me.PropertiesContextMenuStrip.ResumeLayout(False)
        CType(Me.PushPinImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropertiesImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModuleFileIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RecentFileItemTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PushPinImage As System.Windows.Forms.PictureBox
    Friend WithEvents FileName As System.Windows.Forms.LinkLabel
    Friend WithEvents PropertiesImage As System.Windows.Forms.PictureBox
    Friend WithEvents PropertiesContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModuleFileIcon As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RemoveFromListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
