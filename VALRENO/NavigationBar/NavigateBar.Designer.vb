Namespace NavigationBar
Partial Class NavigateBar
    Inherits System.Windows.Forms.UserControl

    Private navigateBarButtonContainer As System.Windows.Forms.ContainerControl
    Private WithEvents navigateBarPanel As System.Windows.Forms.ContainerControl
    Friend WithEvents navigateBarBottomToolStrip As System.Windows.Forms.ToolStrip
    Private barCaption As NavigateBarCaption

#Region "Component Designer generated code"
    Private Sub InitializeComponent()
        Me.navigateBarButtonContainer = New System.Windows.Forms.ContainerControl
        Me.navigateBarPanel = New System.Windows.Forms.ContainerControl
        Me.navigateBarBottomToolStrip = New System.Windows.Forms.ToolStrip
        Me.barCaption = New NavigateBarCaption
        Me.SuspendLayout()
        '
        'navigateBarButtonContainer
        '
        Me.navigateBarButtonContainer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.navigateBarButtonContainer.Location = New System.Drawing.Point(0, 454)
        Me.navigateBarButtonContainer.Name = "navigateBarButtonContainer"
        Me.navigateBarButtonContainer.Size = New System.Drawing.Size(225, 32)
        Me.navigateBarButtonContainer.TabIndex = 1
        '
        'navigateBarPanel
        '
        Me.navigateBarPanel.AutoScroll = True
        Me.navigateBarPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.navigateBarPanel.Location = New System.Drawing.Point(0, 30)
        Me.navigateBarPanel.Name = "navigateBarPanel"
        Me.navigateBarPanel.Size = New System.Drawing.Size(225, 424)
        Me.navigateBarPanel.TabIndex = 2
        '
        'navigateBarBottomToolStrip
        '
        Me.navigateBarBottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.navigateBarBottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navigateBarBottomToolStrip.Location = New System.Drawing.Point(0, 461)
        Me.navigateBarBottomToolStrip.Name = "navigateBarBottomToolStrip"
        Me.navigateBarBottomToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.navigateBarBottomToolStrip.Size = New System.Drawing.Size(299, 25)
        Me.navigateBarBottomToolStrip.TabIndex = 0
        Me.navigateBarBottomToolStrip.Visible = False
        '
        'barCaption
        '
        Me.barCaption.Caption = "Caption"
        Me.barCaption.CollapseMode = True
        Me.barCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.barCaption.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barCaption.ForeColor = System.Drawing.Color.Navy
        Me.barCaption.Image = Nothing
        Me.barCaption.Location = New System.Drawing.Point(0, 0)
        Me.barCaption.Name = "barCaption"
        Me.barCaption.Size = New System.Drawing.Size(225, 30)
        Me.barCaption.TabIndex = 0

        '
        'NavigateBar
        '
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.navigateBarPanel)
        Me.Controls.Add(Me.navigateBarButtonContainer)
        Me.Controls.Add(Me.barCaption)
        Me.Controls.Add(Me.navigateBarBottomToolStrip)
        Me.MinimumSize = New System.Drawing.Size(22, 100)
        Me.Name = "NavigateBar"
        Me.Size = New System.Drawing.Size(225, 486)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private Sub InitializeComponent(ByVal CaptionColor As System.Drawing.Color, _
                 ByVal BeginRed As Integer, ByVal BeginGreen As Integer, ByVal BeginBlue As Integer, _
                   ByVal MiddleTopRed As Integer, ByVal MiddleTopGreen As Integer, ByVal MiddleTopBlue As Integer, _
                   ByVal MiddleEndRed As Integer, ByVal MiddleEndGreen As Integer, ByVal MiddleEndBlue As Integer, _
                   ByVal EndRed As Integer, ByVal EndGreen As Integer, ByVal EndBlue As Integer, _
                 ByVal MOBeginRed As Integer, ByVal MOBeginGreen As Integer, ByVal MOBeginBlue As Integer, _
                   ByVal MOMiddleTopRed As Integer, ByVal MOMiddleTopGreen As Integer, ByVal MOMiddleTopBlue As Integer, _
                   ByVal MOMiddleEndRed As Integer, ByVal MOMiddleEndGreen As Integer, ByVal MOMiddleEndBlue As Integer, _
                   ByVal MOEndRed As Integer, ByVal MOEndGreen As Integer, ByVal MOEndBlue As Integer, _
                 ByVal SelBeginRed As Integer, ByVal SelBeginGreen As Integer, ByVal SelBeginBlue As Integer, _
                   ByVal SelMiddleTopRed As Integer, ByVal SelMiddleTopGreen As Integer, ByVal SelMiddleTopBlue As Integer, _
                   ByVal SelMiddleEndRed As Integer, ByVal SelMiddleEndGreen As Integer, ByVal SelMiddleEndBlue As Integer, _
                   ByVal SelEndRed As Integer, ByVal SelEndGreen As Integer, ByVal SelEndBlue As Integer)

        Me.navigateBarButtonContainer = New System.Windows.Forms.ContainerControl
        Me.navigateBarPanel = New System.Windows.Forms.ContainerControl
        Me.navigateBarBottomToolStrip = New System.Windows.Forms.ToolStrip
        Me.barCaption = New NavigateBarCaption(BeginRed, BeginGreen, BeginBlue, _
                                                  MiddleTopRed, MiddleTopGreen, MiddleTopBlue, _
                                                  MiddleEndRed, MiddleEndGreen, MiddleEndBlue, _
                                                  EndRed, EndGreen, EndBlue, _
                                                  MOBeginRed, MOBeginGreen, MOBeginBlue, _
                                                  MOMiddleTopRed, MOMiddleTopGreen, MOMiddleTopBlue, _
                                                  MOMiddleEndRed, MOMiddleEndGreen, MOMiddleEndBlue, _
                                                  MOEndRed, MOEndGreen, MOEndBlue, _
                                                  SelBeginRed, SelBeginGreen, SelBeginBlue, _
                                                  SelMiddleTopRed, SelMiddleTopGreen, SelMiddleTopBlue, _
                                                  SelMiddleEndRed, SelMiddleEndGreen, SelMiddleEndBlue, _
                                                  SelEndRed, SelEndGreen, SelEndBlue)

        Me.SuspendLayout()
        '
        'navigateBarButtonContainer
        '
        Me.navigateBarButtonContainer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.navigateBarButtonContainer.Location = New System.Drawing.Point(0, 454)
        Me.navigateBarButtonContainer.Name = "navigateBarButtonContainer"
        Me.navigateBarButtonContainer.Size = New System.Drawing.Size(225, 32)
        Me.navigateBarButtonContainer.TabIndex = 1
        '
        'navigateBarPanel
        '
        Me.navigateBarPanel.AutoScroll = True
        Me.navigateBarPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.navigateBarPanel.Location = New System.Drawing.Point(0, 30)
        Me.navigateBarPanel.Name = "navigateBarPanel"
        Me.navigateBarPanel.Size = New System.Drawing.Size(225, 424)
        Me.navigateBarPanel.TabIndex = 2
        '
        'navigateBarBottomToolStrip
        '
        Me.navigateBarBottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.navigateBarBottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.navigateBarBottomToolStrip.Location = New System.Drawing.Point(0, 461)
        Me.navigateBarBottomToolStrip.Name = "navigateBarBottomToolStrip"
        Me.navigateBarBottomToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.navigateBarBottomToolStrip.Size = New System.Drawing.Size(299, 25)
        Me.navigateBarBottomToolStrip.TabIndex = 0
        Me.navigateBarBottomToolStrip.Visible = False
        '
        'barCaption
        '
        Me.barCaption.Caption = "Caption"
        Me.barCaption.CollapseMode = True
        Me.barCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.barCaption.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barCaption.ForeColor = CaptionColor
        Me.barCaption.Image = Nothing
        Me.barCaption.Location = New System.Drawing.Point(0, 0)
        Me.barCaption.Name = "barCaption"
        Me.barCaption.Size = New System.Drawing.Size(225, 30)
        Me.barCaption.TabIndex = 0
      
        '
        'NavigateBar
        '
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.navigateBarPanel)
        Me.Controls.Add(Me.navigateBarButtonContainer)
        Me.Controls.Add(Me.barCaption)
        Me.Controls.Add(Me.navigateBarBottomToolStrip)
        Me.MinimumSize = New System.Drawing.Size(22, 100)
        Me.Name = "NavigateBar"
        Me.Size = New System.Drawing.Size(225, 486)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
End Namespace
