<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlMainButton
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlMainButton))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.ButtonIconContainer = New System.Windows.Forms.Panel
        Me.btnRemove = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ButtonIconContainer.SuspendLayout()
        CType(Me.btnRemove, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.DescriptionLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonIconContainer, 0, 0)
        Me.TableLayoutPanel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'DescriptionLabel
        '
        resources.ApplyResources(Me.DescriptionLabel, "DescriptionLabel")
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.Gray
        Me.DescriptionLabel.Name = "DescriptionLabel"
        '
        'ButtonIconContainer
        '
        Me.ButtonIconContainer.AllowDrop = True
        Me.ButtonIconContainer.BackgroundImage = My.Resources.Resources.Main_Blank
        resources.ApplyResources(Me.ButtonIconContainer, "ButtonIconContainer")
        Me.ButtonIconContainer.Controls.Add(Me.btnRemove)
        Me.ButtonIconContainer.Name = "ButtonIconContainer"
        '
        'btnRemove
        '
        resources.ApplyResources(Me.btnRemove, "btnRemove")
        Me.btnRemove.Image = My.Resources.Resources.tabClose
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.TabStop = False
        '
        'ctrlMainButton
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ctrlMainButton"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ButtonIconContainer.ResumeLayout(False)
        Me.ButtonIconContainer.PerformLayout()
        CType(Me.btnRemove, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Private WithEvents ButtonIconContainer As System.Windows.Forms.Panel
    Private WithEvents btnRemove As System.Windows.Forms.PictureBox

End Class
