Namespace NavigationBar
''' <summary>
''' The caption strip of a navigation bar: a gradient (the normal look of its palette), an image
''' and the caption text.
''' </summary>
Public Class NavigateBarCaption
    Inherits UserControl

    ''' <summary>
    ''' Keeps the default palette built by the field initializer below.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The 36 integers are the palette, as for NavigateBarButton.
    ''' </summary>
    Public Sub New(ByVal BeginRed As Integer, ByVal BeginGreen As Integer, ByVal BeginBlue As Integer, _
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
        ' Field initializers run right after MyBase.New, so the default helper is built first and
        ' then swapped for one holding the given palette.
        MyBase.New()
        theBarHelper = New NavigateBarHelper(BeginRed, BeginGreen, BeginBlue, MiddleTopRed, MiddleTopGreen, MiddleTopBlue, MiddleEndRed, MiddleEndGreen, MiddleEndBlue, EndRed, EndGreen, EndBlue, MOBeginRed, MOBeginGreen, MOBeginBlue, MOMiddleTopRed, MOMiddleTopGreen, MOMiddleTopBlue, MOMiddleEndRed, MOMiddleEndGreen, MOMiddleEndBlue, MOEndRed, MOEndGreen, MOEndBlue, SelBeginRed, SelBeginGreen, SelBeginBlue, SelMiddleTopRed, SelMiddleTopGreen, SelMiddleTopBlue, SelMiddleEndRed, SelMiddleEndGreen, SelMiddleEndBlue, SelEndRed, SelEndGreen, SelEndBlue)
        InitializeComponent()
    End Sub

    Public Property Caption() As String
        Get
            Return theCaption
        End Get
        Set(ByVal value As String)
            theCaption = value
            ' Forces OnPaint to run again so the new text shows at once.
            Invalidate()
        End Set
    End Property

    Public Property Image() As Image
        Get
            Return theImage
        End Get
        Set(ByVal value As Image)
            theImage = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' When set, a click on the caption narrows the bar that holds it to the bar's minimum width,
    ''' and the next click gives the width back.
    ''' </summary>
    Public Property CollapseMode() As Boolean
        Get
            Return theCollapseMode
        End Get
        Set(ByVal value As Boolean)
            ' No repaint is needed: the mode only changes what a click does.
            theCollapseMode = value
        End Set
    End Property

    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaintBackground(e)
        ' The helper draws the normal look of the palette through its own Graphics from
        ' CreateGraphics. It paints over the base background, and hovering or selecting never
        ' changes the look.
        theBarHelper.PaintGradientBack(Me, NavigateBar.PaintType.Normal)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        ' Layout from the left is a 4-pixel margin, the image, a 4-pixel gap, then the text. With
        ' a 16-pixel-wide image the text starts at x = 24, and with no image it starts at x = 4.
        Dim x As Integer = 4
        If theImage IsNot Nothing Then
            ' An image no taller than the caption is centred vertically. For example, a 16-high
            ' image in a 24-high caption is drawn from y = 4.
            e.Graphics.DrawImage(theImage, New Rectangle(x, (Height - theImage.Height) \ 2, theImage.Width, Math.Min(theImage.Height, Height)))
            x += theImage.Width + 4
        End If
        ' The text gets the rest of the width. It is centred vertically and cut with an ellipsis
        ' when it does not fit.
        TextRenderer.DrawText(e.Graphics, theCaption, Font, New Rectangle(x, 0, Width - x, Height), ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseClick(e)
        ' A click does nothing unless collapse mode is on, the caption has a parent, and that
        ' parent has a non-zero minimum width.
        If Not theCollapseMode OrElse Parent Is Nothing OrElse Parent.MinimumSize.Width = 0 Then Exit Sub
        ' Example: the parent is 200 wide with a minimum of 40. The first click stores 200 and
        ' narrows the parent to 40. The next click finds 40 not above 40 and restores 200. If the
        ' parent is already at its minimum and no width was ever stored, the click does nothing.
        If Parent.Width > Parent.MinimumSize.Width Then
            theExpandedWidth = Parent.Width
            Parent.Width = Parent.MinimumSize.Width
        ElseIf theExpandedWidth > 0 Then
            Parent.Width = theExpandedWidth
        End If
    End Sub

    Private Sub InitializeComponent()
        Me.ResizeRedraw = True
    End Sub

    ''' <summary>
    ''' The default palette, the same as NavigateBarButton's.
    ''' </summary>
    Private theBarHelper As New NavigateBarHelper(201, 223, 251, 165, 196, 239, 165, 196, 239, 129, 168, 226, _
        255, 253, 216, 251, 222, 152, 251, 222, 152, 248, 194, 95, _
        251, 228, 144, 245, 190, 85, 245, 190, 85, 240, 153, 25)
    ''' <summary>
    ''' The text shown until Caption is set.
    ''' </summary>
    Private theCaption As String = "Caption"
    Private theImage As Image = Nothing
    Private theCollapseMode As Boolean = False
    ''' <summary>
    ''' Zero means no expanded width has been stored yet.
    ''' </summary>
    Private theExpandedWidth As Integer = 0

End Class
End Namespace
