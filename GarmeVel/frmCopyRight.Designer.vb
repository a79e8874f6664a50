<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCopyRight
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCopyRight))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblVersion = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblProductTitle = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelControls = New System.Windows.Forms.Panel
        Me.PanelMenu = New System.Windows.Forms.Panel
        Me.lblLanguage = New System.Windows.Forms.LinkLabel
        Me.lblCopyright = New System.Windows.Forms.LinkLabel
        Me.lblUtilities = New System.Windows.Forms.LinkLabel
        Me.PanelButtons = New System.Windows.Forms.Panel
        Me.btnUserManual = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnOpen = New System.Windows.Forms.Button
        Me.btnCreate = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.PanelMenu.SuspendLayout()
        Me.PanelButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblVersion)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblProductTitle)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'lblVersion
        '
        resources.ApplyResources(Me.lblVersion, "lblVersion")
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Name = "lblVersion"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.HAC_Logo_ESP_Tittle
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'lblProductTitle
        '
        resources.ApplyResources(Me.lblProductTitle, "lblProductTitle")
        Me.lblProductTitle.ForeColor = System.Drawing.Color.Black
        Me.lblProductTitle.Name = "lblProductTitle"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PanelControls)
        Me.Panel2.Controls.Add(Me.PanelMenu)
        Me.Panel2.Controls.Add(Me.PanelButtons)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'PanelControls
        '
        Me.PanelControls.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.PanelControls, "PanelControls")
        Me.PanelControls.Name = "PanelControls"
        '
        'PanelMenu
        '
        Me.PanelMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.PanelMenu.Controls.Add(Me.lblLanguage)
        Me.PanelMenu.Controls.Add(Me.lblCopyright)
        Me.PanelMenu.Controls.Add(Me.lblUtilities)
        resources.ApplyResources(Me.PanelMenu, "PanelMenu")
        Me.PanelMenu.Name = "PanelMenu"
        '
        'lblLanguage
        '
        Me.lblLanguage.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.lblLanguage, "lblLanguage")
        Me.lblLanguage.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblLanguage.LinkColor = System.Drawing.Color.Black
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.TabStop = True
        '
        'lblCopyright
        '
        Me.lblCopyright.ActiveLinkColor = System.Drawing.Color.Black
        Me.lblCopyright.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblCopyright, "lblCopyright")
        Me.lblCopyright.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblCopyright.LinkColor = System.Drawing.Color.Black
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TabStop = True
        '
        'lblUtilities
        '
        Me.lblUtilities.ActiveLinkColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.lblUtilities, "lblUtilities")
        Me.lblUtilities.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblUtilities.LinkColor = System.Drawing.Color.Black
        Me.lblUtilities.Name = "lblUtilities"
        Me.lblUtilities.TabStop = True
        '
        'PanelButtons
        '
        Me.PanelButtons.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.PanelButtons.Controls.Add(Me.btnUserManual)
        Me.PanelButtons.Controls.Add(Me.btnExit)
        Me.PanelButtons.Controls.Add(Me.btnOpen)
        Me.PanelButtons.Controls.Add(Me.btnCreate)
        resources.ApplyResources(Me.PanelButtons, "PanelButtons")
        Me.PanelButtons.Name = "PanelButtons"
        '
        'btnUserManual
        '
        Me.btnUserManual.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.btnUserManual, "btnUserManual")
        Me.btnUserManual.Name = "btnUserManual"
        Me.btnUserManual.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(105, Byte), Integer))
        resources.ApplyResources(Me.btnExit, "btnExit")
        Me.btnExit.Name = "btnExit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnOpen
        '
        Me.btnOpen.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(105, Byte), Integer))
        resources.ApplyResources(Me.btnOpen, "btnOpen")
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.UseVisualStyleBackColor = False
        '
        'btnCreate
        '
        Me.btnCreate.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(105, Byte), Integer))
        resources.ApplyResources(Me.btnCreate, "btnCreate")
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'frmCopyRight
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCopyRight"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.PanelMenu.ResumeLayout(False)
        Me.PanelButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblProductTitle As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PanelControls As System.Windows.Forms.Panel
    Friend WithEvents PanelMenu As System.Windows.Forms.Panel
    Friend WithEvents PanelButtons As System.Windows.Forms.Panel
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents lblLanguage As System.Windows.Forms.LinkLabel
    Friend WithEvents lblUtilities As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCopyright As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents btnUserManual As System.Windows.Forms.Button
End Class
