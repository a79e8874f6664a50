Imports System.ComponentModel

Namespace Forms
''' <summary>
''' A panel with a heading strip; a click on the heading collapses the body to the heading alone,
''' and another click shows it again.
''' </summary>
Public Class CollapsablePanel
    Inherits System.Windows.Forms.Panel

    ''' <summary>
    ''' Raised when the help icon (ShowHelp) in the heading is clicked.
    ''' </summary>
    Public Event HelpClicked As EventHandler

    Private theHeaderText As String = ""
    Private theHeadingFont As Font = New Font("Microsoft Sans Serif", 8.25!)
    Private theHeadingBackColor As Color = SystemColors.ActiveCaption
    Private theHeadingForeColor As Color = SystemColors.ActiveCaptionText
    Private theHeadingBackgroundImage As Image = Nothing
    Private theHeadingBackgroundImageLayout As ImageLayout = ImageLayout.Tile
    Private theHeadingTextAlign As ContentAlignment = ContentAlignment.MiddleLeft
    Private theHeaderIndent As Integer = 0
    Private theAnimationRate As Integer = 20
    Private theShowEffect As Boolean = False
    Private theShowHelp As Boolean = False
    Private theIsCollapsed As Boolean = False
    ''' <summary>
    ''' Written only when the panel collapses, so an expansion returns to the height the panel had
    ''' just before its last collapse.
    ''' </summary>
    Private theExpandedHeight As Integer

    Public Sub New()
        MyBase.New()
        Me.DoubleBuffered = True
    End Sub

    Public Property HeaderText() As String
        Get
            Return theHeaderText
        End Get
        Set(ByVal value As String)
            theHeaderText = value
            Invalidate()
        End Set
    End Property

    Public Property HeadingFont() As Font
        Get
            Return theHeadingFont
        End Get
        Set(ByVal value As Font)
            theHeadingFont = value
            ' Heading height follows the font, which moves the body area from DisplayRectangle, so
            ' docked children need a fresh layout as well as a repaint.
            PerformLayout()
            Invalidate()
        End Set
    End Property

    Public Property HeadingBackColor() As Color
        Get
            Return theHeadingBackColor
        End Get
        Set(ByVal value As Color)
            theHeadingBackColor = value
            Invalidate()
        End Set
    End Property

    Public Property HeadingForeColor() As Color
        Get
            Return theHeadingForeColor
        End Get
        Set(ByVal value As Color)
            theHeadingForeColor = value
            Invalidate()
        End Set
    End Property

    Public Property HeadingBackgroundImage() As Image
        Get
            Return theHeadingBackgroundImage
        End Get
        Set(ByVal value As Image)
            theHeadingBackgroundImage = value
            Invalidate()
        End Set
    End Property

    Public Property HeadingBackgroundImageImageLayout() As ImageLayout
        Get
            Return theHeadingBackgroundImageLayout
        End Get
        Set(ByVal value As ImageLayout)
            theHeadingBackgroundImageLayout = value
            Invalidate()
        End Set
    End Property

    Public Property HeadingTextAlign() As ContentAlignment
        Get
            Return theHeadingTextAlign
        End Get
        Set(ByVal value As ContentAlignment)
            theHeadingTextAlign = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Pixels between the left edge and the heading text.
    ''' </summary>
    Public Property HeaderIndent() As Integer
        Get
            Return theHeaderIndent
        End Get
        Set(ByVal value As Integer)
            theHeaderIndent = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Pixels per step when ShowEffect animates a collapse or an expansion.
    ''' </summary>
    Public Property AnimationRate() As Integer
        Get
            Return theAnimationRate
        End Get
        Set(ByVal value As Integer)
            theAnimationRate = value
        End Set
    End Property

    Public Property ShowEffect() As Boolean
        Get
            Return theShowEffect
        End Get
        Set(ByVal value As Boolean)
            theShowEffect = value
        End Set
    End Property

    Public Property ShowHelp() As Boolean
        Get
            Return theShowHelp
        End Get
        Set(ByVal value As Boolean)
            theShowHelp = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Height of the heading strip, which stays visible when collapsed.
    ''' </summary>
    Public ReadOnly Property HeaderHeight() As Integer
        Get
            ' A font 13 pixels high gives a 21-pixel heading, leaving 4 pixels above and below the
            ' text.
            Return theHeadingFont.Height + 8
        End Get
    End Property

    ''' <summary>
    ''' Collapsing keeps the heading only and remembers the height to expand back to.
    ''' </summary>
    Public Property IsCollapsed() As Boolean
        Get
            Return theIsCollapsed
        End Get
        Set(ByVal value As Boolean)
            ' Setting the same state again does nothing; otherwise a second collapse would
            ' overwrite the remembered height with the heading height.
            If value = theIsCollapsed Then Exit Property
            theIsCollapsed = value
            Dim target As Integer
            If value Then
                ' Height is captured before shrinking so the later expansion has a target.
                theExpandedHeight = Me.Height
                target = HeaderHeight
            Else
                target = theExpandedHeight
            End If
            ' Steps the height by AnimationRate until it is within one step of the target. Refresh
            ' paints each step at once. Example: 200 down to 21 at rate 20 steps through 180, 160
            ' … 40, then stops because 19 is not more than 20.
            If theShowEffect And theAnimationRate > 0 Then
                Do While Math.Abs(Me.Height - target) > theAnimationRate
                    Me.Height += IIf(target > Me.Height, theAnimationRate, -theAnimationRate)
                    Me.Refresh()
                Loop
            End If
            ' The final assignment lands exactly on the target after a partial animation. It is
            ' the only change when ShowEffect is off or AnimationRate is zero or less.
            Me.Height = target
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Docked children fill the body, below the heading.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayRectangle() As Rectangle
        Get
            Dim r As Rectangle = MyBase.DisplayRectangle
            ' The body starts below the heading. The height is clamped at 0, so a collapsed or
            ' very short panel never reports a negative size.
            Return New Rectangle(r.X, r.Y + HeaderHeight, r.Width, Math.Max(r.Height - HeaderHeight, 0))
        End Get
    End Property

    Private Function HelpRectangle() As Rectangle
        ' Second square from the right edge, one heading height wide. The rightmost square holds
        ' the collapse arrow.
        Return New Rectangle(Me.Width - 2 * HeaderHeight, 0, HeaderHeight, HeaderHeight)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The heading is drawn after the base paint, so it covers whatever the base drew in that
        ' top strip.
        MyBase.OnPaint(e)
        Dim header As New Rectangle(0, 0, Me.Width, HeaderHeight)
        Using b As New SolidBrush(theHeadingBackColor)
            e.Graphics.FillRectangle(b, header)
        End Using
        If theHeadingBackgroundImage IsNot Nothing Then
            ' Tile repeats the image through a texture brush. Any other layout stretches the image
            ' over the whole heading.
            If theHeadingBackgroundImageLayout = ImageLayout.Tile Then
                Using tb As New TextureBrush(theHeadingBackgroundImage)
                    e.Graphics.FillRectangle(tb, header)
                End Using
            Else
                e.Graphics.DrawImage(theHeadingBackgroundImage, header)
            End If
        End If
        Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
        ' Horizontal alignment comes from the enum name's ending. Left alignments add neither flag
        ' and fall back to left-aligned text.
        If theHeadingTextAlign.ToString.EndsWith("Center") Then flags = flags Or TextFormatFlags.HorizontalCenter
        If theHeadingTextAlign.ToString.EndsWith("Right") Then flags = flags Or TextFormatFlags.Right
        ' The text area starts HeaderIndent plus 4 pixels in and stops before both icon squares.
        ' Example: width 300, indent 10 and heading 21 give x 14 and width 244. EndEllipsis trims
        ' text that overflows.
        TextRenderer.DrawText(e.Graphics, theHeaderText, theHeadingFont, New Rectangle(theHeaderIndent + 4, 0, Me.Width - theHeaderIndent - 2 * HeaderHeight - 4, HeaderHeight), theHeadingForeColor, flags)
        ' The arrow shows the action a click would take: expand when collapsed, collapse when
        ' open. It is inset 2 pixels inside the rightmost square.
        Dim arrow As Image = IIf(theIsCollapsed, My.Resources.Expand_large, My.Resources.Collapse_large)
        If arrow IsNot Nothing Then e.Graphics.DrawImage(arrow, New Rectangle(Me.Width - HeaderHeight + 2, 2, HeaderHeight - 4, HeaderHeight - 4))
        If theShowHelp AndAlso My.Resources.Help IsNot Nothing Then
            Dim r As Rectangle = HelpRectangle()
            r.Inflate(-2, -2)
            e.Graphics.DrawImage(My.Resources.Help, r)
        End If
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseClick(e)
        ' Only left clicks within the heading strip count. Clicks on the body pass through
        ' untouched.
        If e.Button <> Windows.Forms.MouseButtons.Left Or e.Y >= HeaderHeight Then Exit Sub
        ' With ShowHelp on, a click in the help square raises HelpClicked without toggling. Any
        ' other heading click toggles, not just one on the arrow.
        If theShowHelp AndAlso HelpRectangle.Contains(e.Location) Then
            RaiseEvent HelpClicked(Me, EventArgs.Empty)
        Else
            IsCollapsed = Not theIsCollapsed
        End If
    End Sub

    Protected Overrides Sub OnResize(ByVal eventargs As System.EventArgs)
        MyBase.OnResize(eventargs)
        ' The icons and text width depend on the current width, so the whole panel is repainted on
        ' every resize.
        Invalidate()
    End Sub

End Class
End Namespace
