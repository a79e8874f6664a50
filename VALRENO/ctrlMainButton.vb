''' <summary>
''' Custom control to embed in a Main Button control
''' </summary>
''' <remarks></remarks>
Public Class ctrlMainButton

#Region "Events"

    'Define new events to track close button on toolstrip tab
    Public Delegate Sub MainButtonClickHandler(ByVal button As ctrlMainButton)
    ''' <summary>
    ''' pos is in the coordinates of the child control under the mouse.
    ''' </summary>
    Public Delegate Sub MainButtonRightClickHandler(ByVal button As ctrlMainButton, ByVal pos As Point)
    Public Delegate Sub MainButtonMouseDownClickHandler(ByVal button As ctrlMainButton, ByVal e As MouseEventArgs) 'Drag Event
    Public Delegate Sub MainButtonMouseMoveClickHandler(ByVal button As ctrlMainButton, ByVal e As MouseEventArgs) 'Drag Event
    Public Delegate Sub MainButtonMouseUpClickHandler(ByVal button As ctrlMainButton, ByVal e As MouseEventArgs) 'Drag Event

    ''' <summary>
    ''' Event raise when control gets selected
    ''' </summary>
    ''' <remarks></remarks>
    Public Event MainButtonSelected As MainButtonClickHandler
    ''' <summary>
    ''' Event raise when control gets clicked
    ''' </summary>
    ''' <remarks></remarks>
    Public Event MainButtonClicked As MainButtonClickHandler
    ''' <summary>
    ''' Event raise when control gets double clicked
    ''' </summary>
    ''' <remarks></remarks>
    Public Event MainButtonDoubleClicked As MainButtonClickHandler
    ''' <summary>
    ''' Event raise when control is right clicked
    ''' </summary>
    ''' <remarks></remarks>
    Public Event MainButtonRightClicked As MainButtonRightClickHandler
    ''' <summary>
    ''' Event raise when user selects the Close button on the user control
    ''' </summary>
    ''' <remarks></remarks>
    Public Event MainButtonRemoveClicked As MainButtonClickHandler
    ''' <summary>
    ''' Event raise when mouse down fires in the user control
    ''' </summary>
    ''' <remarks></remarks>
    Public Event MainButtonMouseDown As MainButtonMouseDownClickHandler
    ''' <summary>
    ''' Event raise when mouse up fires in the user control
    ''' </summary>
    ''' <remarks></remarks>
    Public Event MainButtonMouseUp As MainButtonMouseUpClickHandler
    ''' <summary>
    ''' Event raise when mouse move fires in the user control
    ''' </summary>
    ''' <remarks></remarks>
    Public Event MainButtonMouseMove As MainButtonMouseMoveClickHandler
#End Region

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Public Sub New(ByVal desc As String, ByVal img As Image)
        Me.InitializeComponent()
        Me.Description = desc
        Me.Icon = img
    End Sub
#Region "Properties"


    Private theImage As Image
    ''' <summary>
    ''' Gets or Set the icon image being displayed on the user control
    ''' </summary>
    ''' <value>Image</value>
    ''' <returns>Image</returns>
    ''' <remarks></remarks>
    Public Property Icon() As Image
        Get
            Return theImage
        End Get
        Set(ByVal value As Image)
            theImage = value
            ' Replaces the blank background set by the designer. Nothing stops a null value, which
            ' would leave the panel with no image.
            ButtonIconContainer.BackgroundImage = theImage
        End Set
    End Property

    Private theDescription As String
    ''' <summary>
    ''' Gets and sets the description text binded to the control
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Public Property Description() As String
        Get
            Return theDescription
        End Get
        Set(ByVal value As String)
            theDescription = value
            SetText()
        End Set
    End Property

    ''' <summary>
    ''' When auto-expand is off, the label keeps no text and the description is drawn by
    ''' DescriptionLabel_Paint, so it can be trimmed with an ellipsis.
    ''' </summary>
    Private Sub SetText()
        If theAutoExpandDescription Then
            DescriptionLabel.Text = theDescription
        Else
            DescriptionLabel.Text = ""
            DescriptionLabel.Invalidate()
        End If
    End Sub

    Private theToolTipText As String
    Private theToolTipTitle As String

    ''' <summary>
    ''' Gets or sets a value indicating the tooltip title to be disaplyed when the mouse moves over
    ''' the icon image
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Public Property ToolTipTitle() As String
        Get
            ' Reads from the ToolTip component. The setter keeps the component and the field in
            ' step.
            Return ToolTip1.ToolTipTitle
        End Get
        Set(ByVal value As String)
            theToolTipTitle = value
            ToolTip1.ToolTipTitle = theToolTipTitle
            ' The title is shared by the whole ToolTip component, while the text belongs to the
            ' icon panel. Both setters re-apply both values, so the order they are set in does not
            ' matter.
            ToolTip1.SetToolTip(ButtonIconContainer, theToolTipText)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets a value indicating the tooltip text to be disaplyed when the mouse moves over
    ''' the icon image
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Public Property ToolTipText() As String
        Get
            Return theToolTipText
        End Get
        Set(ByVal value As String)
            theToolTipText = value
            ToolTip1.ToolTipTitle = theToolTipTitle
            ToolTip1.SetToolTip(ButtonIconContainer, theToolTipText)
        End Set
    End Property

    Private theIsSelected As Boolean

    ''' <summary>
    ''' Get or Set True if the User Control is selected and false if NOT selected
    ''' </summary>
    ''' <value>Boolean, true is selected, false is NOT selected</value>
    ''' <returns>Boolean, true is selected, false is NOT selected</returns>
    ''' <remarks></remarks>
    Public Property IsSelected() As Boolean
        Get
            Return theIsSelected
        End Get
        Set(ByVal value As Boolean)
            theIsSelected = value

            ' Selection is shown only through the back colour. The transparent default lets the
            ' parent show through.
            If theIsSelected Then
                BackColor = ProfessionalColors.ButtonSelectedHighlight
            Else
                BackColor = Color.Transparent
            End If
        End Set
    End Property

    ''' <summary>
    ''' Defaults to True, so a description set in the constructor goes straight into the label text.
    ''' </summary>
    Private theAutoExpandDescription As Boolean = True
    ''' <summary>
    ''' Determine if the description line needs to automatically expand when text is longer that the display 
    ''' line. (default as True). If value is set to False a thruncating method a applied.
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Public Property AutoExpandDescription() As Boolean
        Get
            Return theAutoExpandDescription
        End Get
        Set(ByVal value As Boolean)
            theAutoExpandDescription = value
            If theAutoExpandDescription Then
                ' Row 1 of the layout holds the description label. Auto-size lets the row grow to
                ' fit the full text.
                TableLayoutPanel1.RowStyles.Item(1).SizeType = SizeType.AutoSize
                DescriptionLabel.Anchor = AnchorStyles.Top
            Else
                ' A fixed 16 pixel row holds a single line that the paint handler trims.
                TableLayoutPanel1.RowStyles.Item(1).SizeType = SizeType.Absolute
                TableLayoutPanel1.RowStyles.Item(1).Height = 16 'This method overrides auto sizing settings
                DescriptionLabel.Dock = DockStyle.Fill
            End If

            ' Re-applies the description so the label text matches the new mode.
            SetText()
        End Set
    End Property

    ''' <summary>
    ''' Get or set the visibility of the close button
    ''' </summary>
    ''' <value>Boolean, True is show button, False is Hide button</value>
    ''' <returns>Boolean, True is show button, False is Hide button</returns>
    ''' <remarks></remarks>
    Public Property ShowCloseButton() As Boolean
        Get
            Return btnRemove.Visible
        End Get
        Set(ByVal value As Boolean)
            btnRemove.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Clear the days left counter from the icon image 
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearDaysLeftCounter()
        ' Keeps the current registration state and sets the days to 0, which the paint handler
        ' treats as no counter.
        ShowRegistrationStatus(theIsRegistered, 0)
    End Sub

    ''' <summary>
    ''' Show the registered status of the plugin and days left (if days left > 0)
    ''' </summary>
    ''' <param name="IsRegistered">True if the plugin is registered, false if not</param>
    ''' <param name="DaysLeft">Number of days left to expiration (if days left > 0)</param>
    ''' <remarks></remarks>
    Public Sub ShowRegistrationStatus(ByVal IsRegistered As Boolean, ByVal DaysLeft As Integer)
        theIsRegistered = IsRegistered
        theDaysLeftValue = DaysLeft
        ' Only the icon panel is invalidated, because the lock and the counter are drawn in its
        ' Paint handler.
        ButtonIconContainer.Invalidate()

        'After invalidating the control, set the tool tip again so it shows
        ToolTip1.ToolTipTitle = theToolTipTitle
        ToolTip1.SetToolTip(ButtonIconContainer, theToolTipText)
    End Sub

    Private theIsRegistered As Boolean = False
    Private theShowRegistered As Boolean = False
    ''' <summary>
    ''' Held as text, but the paint handler compares it with zero as a number, and the counter
    ''' bubble is picked by its character count.
    ''' </summary>
    Private theDaysLeftValue As String = 0

    ''' <summary>
    ''' Setting this does not repaint the icon, so the change shows on the next paint, for instance
    ''' after ShowRegistrationStatus.
    ''' </summary>
    Public Property ShowRegistered() As Boolean
        Get
            Return theShowRegistered
        End Get
        Set(ByVal value As Boolean)
            theShowRegistered = value
        End Set
    End Property
#End Region

#Region "Method Handlers"
    Private Sub ButtonIconContainer_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonIconContainer.MouseHover
    End Sub

    Private Sub IconPictureBox_Paint(ByVal sender As Object, _
                             ByVal e As System.Windows.Forms.PaintEventArgs) _
                             Handles ButtonIconContainer.Paint
        ' Nothing is drawn unless ShowRegistered is set. An unregistered tool shows the lock even
        ' when days are left, and a registered tool shows the counter only when more than zero
        ' days remain.
        If ShowRegistered Then
            If Not theIsRegistered Then
                'If the tool is not registered, show locked icon
                SetNotRegisteredImage(e)
            ElseIf theDaysLeftValue > 0 Then
                'Show counter on icon as days left (until plugin registration expires)
                SetDaysLeftImage(e)
            End If
        End If
    End Sub

    Private Sub SetNotRegisteredImage(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim img As Image = My.Resources.lock_16_1
        ' Anchors the overlay to the bottom-right corner with a 2 pixel margin. For example, a
        ' 48x48 panel and a 16x16 image give a rectangle at (30, 30).
        Dim rect As Rectangle = New Rectangle(ButtonIconContainer.Width - img.Width - 2, _
                                              ButtonIconContainer.Height - img.Height - 2, _
                                              img.Width, img.Height)
        Dim gDraw As Graphics = e.Graphics
        gDraw.DrawImage(img, rect)

        'Alignment of text
        Dim theStringformat As StringFormat = New StringFormat
        theStringformat.Alignment = StringAlignment.Center
        theStringformat.LineAlignment = StringAlignment.Center

        gDraw.DrawString(theDaysLeftValue.ToString, _
                         New Drawing.Font("Arial", 12, FontStyle.Bold), _
                         Brushes.White, _
                         rect, _
                         theStringformat)
    End Sub

    Private Sub SetDaysLeftImage(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim img As Image

        'Apply different image according to string length
        Select Case theDaysLeftValue.ToString.Length
            ' The bubble is sized to the digit count: 7 or 42 use the small bubble, 120 uses the
            ' three-digit one, and 1000 or more falls to the widest.
            Case 1, 2
                img = My.Resources.counter_bubble_1and2
            Case 3
                img = My.Resources.counter_bubble_3
            Case Else 'Should not get here at all
                img = My.Resources.counter_bubble_4
        End Select

        Dim rect As Rectangle = New Rectangle(ButtonIconContainer.Width - img.Width - 2, _
                                              ButtonIconContainer.Height - img.Height - 2, _
                                              img.Width, img.Height)
        Dim gDraw As Graphics = e.Graphics
        gDraw.DrawImage(img, rect)

        'Alignment of text
        Dim theStringformat As StringFormat = New StringFormat
        theStringformat.Alignment = StringAlignment.Center
        theStringformat.LineAlignment = StringAlignment.Center

        gDraw.DrawString(theDaysLeftValue.ToString, _
                         New Drawing.Font("Arial", 12, FontStyle.Bold), _
                         Brushes.White, _
                         rect, _
                         theStringformat)
    End Sub


    Private Sub Control_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles ButtonIconContainer.Click, _
                                                                   TableLayoutPanel1.Click, _
                                                                     DescriptionLabel.Click
        ' The child controls take the clicks, so the base Click is raised by hand to let handlers
        ' of this control's own Click event see them too.
        MyBase.OnClick(e)
        RaiseEvent MainButtonClicked(Me)
    End Sub

    Private Sub Control_MouseClick(ByVal sender As System.Object, _
                                   ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonIconContainer.MouseClick, _
                                                                                           TableLayoutPanel1.MouseClick, _
                                                                                           DescriptionLabel.MouseClick
        ' The base MouseClick is raised for the same reason. e.Location is relative to the child
        ' that was clicked, not to this control.
        MyBase.OnMouseClick(e)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            RaiseEvent MainButtonSelected(Me)
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            RaiseEvent MainButtonRightClicked(Me, e.Location)
        End If

    End Sub

    Private Sub Control_MouseDoubleClick(ByVal sender As System.Object, _
                                         ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonIconContainer.MouseDoubleClick, _
                                                                                                 TableLayoutPanel1.MouseDoubleClick, _
                                                                                                 DescriptionLabel.MouseDoubleClick
        MyBase.OnMouseDoubleClick(e)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            RaiseEvent MainButtonDoubleClicked(Me)
        End If

    End Sub

    Private Sub Control_MouseDown(ByVal sender As System.Object, _
                                  ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonIconContainer.MouseDown, _
                                                                                          TableLayoutPanel1.MouseDown, _
                                                                                          DescriptionLabel.MouseDown
        ' The mouse down, move and up events are only forwarded, without the base events. Their
        ' coordinates are relative to the child that raised them.
        RaiseEvent MainButtonMouseDown(Me, e)
    End Sub

    Private Sub Control_MouseMove(ByVal sender As System.Object, _
                                  ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonIconContainer.MouseMove, _
                                                                                          TableLayoutPanel1.MouseMove, _
                                                                                          DescriptionLabel.MouseMove
        RaiseEvent MainButtonMouseMove(Me, e)
    End Sub

    Private Sub Control_MouseUp(ByVal sender As System.Object, _
                                ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonIconContainer.MouseUp, _
                                                                                        TableLayoutPanel1.MouseUp, _
                                                                                        DescriptionLabel.MouseUp
        RaiseEvent MainButtonMouseUp(Me, e)
    End Sub

    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' The close button is not in the click handler lists, so a click on it raises only
        ' MainButtonRemoveClicked and never selects or clicks the button.
        RaiseEvent MainButtonRemoveClicked(Me)
    End Sub

    Private Sub btnRemove_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.MouseEnter
        btnRemove.Image = My.Resources.tabClose
    End Sub

    Private Sub btnRemove_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.MouseLeave
        btnRemove.Image = My.Resources.tabClose
    End Sub

#End Region

#Region "Paint"
    Private Sub DescriptionLabel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DescriptionLabel.Paint
        ' Only draws while auto-expand is off. In that mode the label text is empty, so this is
        ' the only text shown.
        If Not theAutoExpandDescription Then

            Dim gDraw As Graphics = e.Graphics


            'Alignment of text, with an ellipsis when the string is trimmed because too long
            Using theStringformat As StringFormat = New StringFormat, theBrush As New SolidBrush(DescriptionLabel.ForeColor)
            theStringformat.Alignment = StringAlignment.Center
            theStringformat.Trimming = StringTrimming.EllipsisCharacter

            ' The rectangle uses this control's Width and is 16 pixels high, the same as the fixed
            ' row height set by AutoExpandDescription.
            gDraw.DrawString(theDescription, _
                             DescriptionLabel.Font, _
                             theBrush, _
                             New RectangleF(0, 0, Width, 16), theStringformat)
            End Using
        End If
    End Sub
#End Region

End Class
