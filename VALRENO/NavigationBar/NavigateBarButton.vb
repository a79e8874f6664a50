' A clickable navigation-bar button built on UserControl that paints itself rather than relying on
' the base control's drawing. Each paint first asks a NavigateBarHelper to fill a gradient for the
' current state, then draws the caption, the image and a border through CreateGraphics.
' Constructors fill Key, Caption and optionally Image and RelatedControl. Some also swap in a
' helper built from 36 integer colour components. A left click selects the button, repaints it as
' selected and raises OnNavigateBarButtonSelected. Mouse enter and leave switch between hover and
' normal styles unless the button is selected, and show or clear the tooltip.
Namespace NavigationBar
Public Class NavigateBarButton
    Inherits UserControl

#Region "Métodos Públicos"
#Region "Constructores"
    ''' <summary>
    ''' Key is never assigned here, so theKey stays Nothing until a caller sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Field initializers run before this body, so the default theBarHelper already exists when the
    ''' property setters below run.
    ''' </summary>
    Public Sub New(ByVal parKey As String, ByVal parCaption As String)
        Key = parKey
        Caption = parCaption
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The 36 integers are passed through to NavigateBarHelper in the same order, grouped as twelve
    ''' red/green/blue triples. The groups cover Begin, MiddleTop, MiddleEnd and End for the plain,
    ''' MO and Sel sets.
    ''' </summary>
    Public Sub New(ByVal parKey As String, ByVal parCaption As String, _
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
        Key = parKey
        Caption = parCaption

        ' Replaces the default helper created by the field initializer; later paints use these
        ' colours.
        theBarHelper = New NavigateBarHelper(BeginRed, BeginGreen, BeginBlue, MiddleTopRed, MiddleTopGreen, MiddleTopBlue, MiddleEndRed, MiddleEndGreen, MiddleEndBlue, EndRed, EndGreen, EndBlue, MOBeginRed, MOBeginGreen, MOBeginBlue, MOMiddleTopRed, MOMiddleTopGreen, MOMiddleTopBlue, MOMiddleEndRed, MOMiddleEndGreen, MOMiddleEndBlue, MOEndRed, MOEndGreen, MOEndBlue, SelBeginRed, SelBeginGreen, SelBeginBlue, SelMiddleTopRed, SelMiddleTopGreen, SelMiddleTopBlue, SelMiddleEndRed, SelMiddleEndGreen, SelMiddleEndBlue, SelEndRed, SelEndGreen, SelEndBlue)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' RelatedControl is only stored; nothing in this class reads it apart from its getter.
    ''' </summary>
    Public Sub New(ByVal parKey As String, ByVal parCaption As String, ByVal parRelatedControl As Control)
        Key = parKey
        Caption = parCaption
        RelatedControl = parRelatedControl
        InitializeComponent()
    End Sub

    Public Sub New(ByVal parKey As String, ByVal parCaption As String, ByVal parRelatedControl As Control, _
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
        Key = parKey
        Caption = parCaption
        RelatedControl = parRelatedControl

        theBarHelper = New NavigateBarHelper(BeginRed, BeginGreen, BeginBlue, MiddleTopRed, MiddleTopGreen, MiddleTopBlue, MiddleEndRed, MiddleEndGreen, MiddleEndBlue, EndRed, EndGreen, EndBlue, MOBeginRed, MOBeginGreen, MOBeginBlue, MOMiddleTopRed, MOMiddleTopGreen, MOMiddleTopBlue, MOMiddleEndRed, MOMiddleEndGreen, MOMiddleEndBlue, MOEndRed, MOEndGreen, MOEndBlue, SelBeginRed, SelBeginGreen, SelBeginBlue, SelMiddleTopRed, SelMiddleTopGreen, SelMiddleTopBlue, SelMiddleEndRed, SelMiddleEndGreen, SelMiddleEndBlue, SelEndRed, SelEndGreen, SelEndBlue)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Image is assigned while theBarHelper is still the default helper, so the grayscale copy
    ''' comes from that helper.
    ''' </summary>
    Public Sub New(ByVal parKey As String, ByVal parCaption As String, ByVal parImage As Image, ByVal parRelatedControl As Control)
        Key = parKey
        Caption = parCaption
        Image = parImage
        RelatedControl = parRelatedControl
        InitializeComponent()
    End Sub

    Public Sub New(ByVal parKey As String, ByVal parCaption As String, ByVal parImage As Image, ByVal parRelatedControl As Control, _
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
        Key = parKey
        Caption = parCaption
        Image = parImage
        RelatedControl = parRelatedControl

        theBarHelper = New NavigateBarHelper(BeginRed, BeginGreen, BeginBlue, MiddleTopRed, MiddleTopGreen, MiddleTopBlue, MiddleEndRed, MiddleEndGreen, MiddleEndBlue, EndRed, EndGreen, EndBlue, MOBeginRed, MOBeginGreen, MOBeginBlue, MOMiddleTopRed, MOMiddleTopGreen, MOMiddleTopBlue, MOMiddleEndRed, MOMiddleEndGreen, MOMiddleEndBlue, MOEndRed, MOEndGreen, MOEndBlue, SelBeginRed, SelBeginGreen, SelBeginBlue, SelMiddleTopRed, SelMiddleTopGreen, SelMiddleTopBlue, SelMiddleEndRed, SelMiddleEndGreen, SelMiddleEndBlue, SelEndRed, SelEndGreen, SelEndBlue)
        InitializeComponent()
    End Sub
#End Region

#Region "Propiedades Públicas"
    Public Property Image() As Image
        Get
            Return theImage
        End Get
        Set(ByVal value As Image)
            ' Assigning Nothing leaves theDisableImage holding its earlier value. Painting skips
            ' all image drawing while theImage is Nothing, so that value is not shown.
            theImage = value
            If theImage IsNot Nothing Then
                theDisableImage = theBarHelper.ConvertToGrayscale(theImage)
            End If
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Filled only by the Image setter; it stays Nothing if no image was ever assigned.
    ''' </summary>
    Public ReadOnly Property DisableImage() As Image
        Get
            Return theDisableImage
        End Get
    End Property

    ''' <summary>
    ''' Set the Caption
    ''' </summary>
    Public Property Caption() As String
        Get
            Return theCaption
        End Get
        Set(ByVal value As String)
            theCaption = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Not drawn on the button; it serves as the tooltip fallback in ToolTipText and defaults to
    ''' "My Button".
    ''' </summary>
    Public Property CaptionDescription() As String
        Get
            Return theCaptionDescription
        End Get
        Set(ByVal value As String)
            theCaptionDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Set the Key
    ''' </summary>
    Public Property Key() As String
        Get
            Return theKey
        End Get
        Set(ByVal value As String)
            ' Rejects Nothing but accepts an empty string.
            If value Is Nothing Then
                Throw New Exception("The key can not be null.")
            End If
            theKey = value
        End Set
    End Property

    Public Event OnNavigateBarButtonSelected(ByVal e As NavigateBarButtonEventArgs)
    Public Event OnNavigateBarButtonSelectedChange(ByVal value As Boolean)

    ''' <summary>
    ''' A disabled button can never become selected: any assignment while Enabled is False stores
    ''' False. The change event fires on every assignment, even when the stored value does not
    ''' change.
    ''' </summary>
    Public Property IsSelected() As Boolean
        Get
            Return theIsSelected
        End Get
        Set(ByVal value As Boolean)
            If Enabled Then
                theIsSelected = value
            Else
                theIsSelected = False
            End If
            RaiseEvent OnNavigateBarButtonSelectedChange(theIsSelected)
            Invalidate()
        End Set
    End Property

    Public Property RelatedControl() As Control
        Get
            Return theRelatedControl
        End Get
        Set(ByVal value As Control)
            theRelatedControl = value
        End Set
    End Property

    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            MyBase.Font = value
            Invalidate()
        End Set
    End Property

    Public Property ToolTipText() As String
        Get
            ' When no explicit tooltip text is set, or it is empty, CaptionDescription is returned
            ' instead.
            Return IIf(String.IsNullOrEmpty(theToolTipText), CaptionDescription, theToolTipText)
        End Get
        Set(ByVal value As String)
            theToolTipText = value
        End Set
    End Property
#End Region

#Region "Overrides"
    ''' <summary>
    ''' Only the left button selects. The setter runs first, so handlers of the change event see the
    ''' new state before the selected event is raised.
    ''' </summary>
    Protected Overrides Sub OnMouseClick(ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsSelected = True
            PaintThisControl(NavigateBar.PaintType.Selected)
            RaiseEvent OnNavigateBarButtonSelected(New NavigateBarButtonEventArgs(Me))
        End If
        MyBase.OnMouseClick(e)
    End Sub

    ''' <summary>
    ''' All custom drawing happens in the background pass, after the base clears the area. Selected
    ''' state wins; otherwise the normal style is used.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaintBackground(e)
        PaintThisControl(IIf(theIsSelected, NavigateBar.PaintType.Selected, NavigateBar.PaintType.Normal))
    End Sub

    ''' <summary>
    ''' Hover styling is suppressed while selected so the selected look persists under the mouse.
    ''' </summary>
    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
        PaintThisControl(IIf(theIsSelected, NavigateBar.PaintType.Selected, NavigateBar.PaintType.MouseOver))
        theToolTip.SetToolTip(Me, ToolTipText)
    End Sub

    ''' <summary>
    ''' RemoveAll detaches the tooltip so it is not shown again until the next mouse enter sets it.
    ''' </summary>
    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        PaintThisControl(IIf(theIsSelected, NavigateBar.PaintType.Selected, NavigateBar.PaintType.Normal))
        theToolTip.RemoveAll()
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
    End Sub

    ''' <summary>
    ''' Paints immediately, then Invalidate schedules another background paint so the disabled brush
    ''' and grayscale image are picked up.
    ''' </summary>
    Protected Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)
        MyBase.OnEnabledChanged(e)
        PaintThisControl(IIf(theIsSelected, NavigateBar.PaintType.Selected, NavigateBar.PaintType.Normal))
        Invalidate()
    End Sub

    Public Overrides Function ToString() As String
        Return Caption
    End Function
#End Region

    ''' <summary>
    ''' Draws onto a Graphics from CreateGraphics, not a paint event's Graphics, so it can be called
    ''' from mouse handlers outside a paint cycle. Order matters: gradient first, then text and
    ''' image over it, then the border last.
    ''' </summary>
    Public Sub PaintThisControl(ByVal parPaintType As NavigateBar.PaintType)
        theBarHelper.PaintGradientBack(Me, parPaintType)

        Dim theGraphic As Graphics = CreateGraphics()

        Dim theFontBrush As Brush

        ' With an empty or Nothing caption the text step is skipped, but the image and border are
        ' still drawn.
        If Not String.IsNullOrEmpty(theCaption) Then
            'Set brush
            If Enabled Then
                'Enabled
                If IsSelected Then
                    'Selected
                    theFontBrush = New SolidBrush(Color.White)
                Else
                    ' Both enabled branches use white; only the disabled case differs.
                    theFontBrush = New SolidBrush(Color.White)
                End If
            Else
                'Disabled
                theFontBrush = SystemBrushes.GrayText
            End If

            ' Text is vertically centred. With Height 32 and Font.Height 13 the y is 16 - 6.5 =
            ' 9.5. Without an image it starts at x = 8; with a 24-pixel-wide image it starts at 16
            ' + 24 = 40, leaving 8 pixels after the image drawn at x = 8.
            If theImage Is Nothing Then
                'No image
                theGraphic.DrawString(theCaption, Font, theFontBrush, 8, ((Height / 2) - (Font.Height / 2)))
            Else
                'Image and space for the image
                theGraphic.DrawString(theCaption, Font, theFontBrush, 16 + theImage.Width, ((Height / 2) - (Font.Height / 2)))
            End If
            ' SystemBrushes.GrayText is a shared system brush and must not be disposed; only the
            ' brushes created above are released.
            If theFontBrush IsNot SystemBrushes.GrayText Then theFontBrush.Dispose()
        End If

        If theImage IsNot Nothing Then
            Dim theImagetoshow As Image
            ' The grayscale copy is used only when the button is disabled and such a copy exists;
            ' otherwise the original image is drawn.
            If Enabled Or theDisableImage Is Nothing Then
                theImagetoshow = theImage
            Else
                theImagetoshow = theDisableImage
            End If

            ' The image is centred vertically. With Height 32 and a 24-pixel image, y = 4. A
            ' 40-pixel image in a 32-pixel control gets y = -4 and a drawn height clamped to 32.
            theGraphic.DrawImage(theImagetoshow, New Rectangle(8, (Height - theImagetoshow.Height) / 2, theImagetoshow.Width, IIf(theImagetoshow.Height > Height, Height, theImagetoshow.Height)))
        End If

        ' Width - 1 and Height - 1 keep the right and bottom edges of the outline inside the
        ' client area.
        Using theBorderPen As New System.Drawing.Pen(ProfessionalColors.ButtonSelectedHighlightBorder)
            theGraphic.DrawRectangle(theBorderPen, New Rectangle(0, 0, Width - 1, Height - 1))
        End Using
        ' The Graphics from CreateGraphics is owned here and released after each paint.
        theGraphic.Dispose()
    End Sub
#End Region

#Region "Métodos privados"
    Private Sub InitializeComponent()
        MinimumSize = New Size(20, 32)
        Me.Cursor = Windows.Forms.Cursors.Hand
        AutoSize = False
        theToolTip = New ToolTip()
    End Sub

#End Region

#Region "Miembros privados"
    ''' <summary>
    ''' Default colours as twelve RGB triples in the same order the long constructors take them.
    ''' Constructors that pass colours replace this instance.
    ''' </summary>
    Private theBarHelper As New NavigateBarHelper(201, 223, 251, _
                      165, 196, 239, _
                      165, 196, 239, _
                      129, 168, 226, _
    255, 253, 216, _
    251, 222, 152, _
    251, 222, 152, _
    248, 194, 95, _
    251, 228, 144, _
    245, 190, 85, _
    245, 190, 85, _
    240, 153, 25)
    ''' <summary>
    ''' Created in InitializeComponent, which every constructor calls last; OnMouseEnter and
    ''' OnMouseLeave depend on it.
    ''' </summary>
    Private theToolTip As ToolTip
    Private theImage As Image = Nothing
    Private theDisableImage As Image = Nothing
    ''' <summary>
    ''' Default caption shown when a constructor does not supply one.
    ''' </summary>
    Private theCaption As String = "Button"
    Private theCaptionDescription As String = "My Button"
    ''' <summary>
    ''' No default; only the parameterless constructor leaves it Nothing.
    ''' </summary>
    Private theKey As String
    Private theIsSelected As Boolean = False
    Private theRelatedControl As Control = Nothing
    Private theToolTipText As String
#End Region

End Class

''' <summary>
''' Carries the clicked button to handlers of OnNavigateBarButtonSelected.
''' </summary>
Public Class NavigateBarButtonEventArgs
    Inherits EventArgs

    Private theNavigateBarButton As NavigateBarButton
    Public ReadOnly Property NavigateBarButton() As NavigateBarButton
        Get
            Return theNavigateBarButton
        End Get
    End Property

    Public Sub New(ByVal parNavigateBarButton As NavigateBarButton)
        theNavigateBarButton = parNavigateBarButton
    End Sub
End Class
End Namespace
