Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Draws PromptedText over an empty box after the native paint, rather than taking over painting.
''' Nothing is drawn when UserPaint is set.
''' </summary>
Public Class PromptedTextBox
    Inherits TextBox

#Region "Class Properties"
    ''' <summary>
    ''' Gets/Sets the prompted text.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>The default value is an empty string.</remarks>
    <Category("Prompted Appereance"), _
      Browsable(True), _
      Description("Gets/Sets the prompted text.")> _
      Public Property PromptedText() As String
        Get
            Return thePromptedText
        End Get
        Set(ByVal value As String)
            thePromptedText = value
            Me.Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets the prompted text font.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>The default value is Verdana, 8 points, regular.</remarks>
    <Category("Prompted Appereance"), _
    Browsable(True), _
    Description("Gets/Sets the prompted text font.")> _
    Public Property PromptedFont() As System.Drawing.Font
        Get
            Return thePromptedFont
        End Get
        Set(ByVal value As System.Drawing.Font)
            thePromptedFont = value
            Me.Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets the prompted text fore color.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>The default value is SystemColors.GrayText.</remarks> 
    <Category("Prompted Appereance"), _
    Browsable(True), _
    Description("Gets/Sets the prompted text fore color.")> _
    Public Property PromptedForeColor() As System.Drawing.Color
        Get
            Return thePromptedForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            thePromptedForeColor = value
            Me.Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets if selects text when focus.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>The default value is true</remarks>
    <Category("Prompted Appereance"), _
    Browsable(True), _
    Description("Gets/Sets if selects text when focus.")> _
    Public Property FocusSelect() As Boolean
        Get
            Return theFocusSelect
        End Get
        Set(ByVal value As Boolean)
            theFocusSelect = value
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets if draw prompted text.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' This propery exists because some control can override this control
    ''' and the drawing is a little ugly, but it acts a redraw freeze to
    ''' avoid that ugly drawing.
    ''' </remarks>
    <Category("Prompted Appereance"), _
    Browsable(True), _
    Description("Gets/Sets if draw prompted text.")> _
    Public Property DrawPrompted() As Boolean
        Get
            Return theDrawPrompted
        End Get
        Set(ByVal value As Boolean)
            theDrawPrompted = value
            Me.Invalidate()
        End Set
    End Property

#End Region

#Region "Hidden Class Properties"
    ''' <summary>
    ''' Setting Text is one of the two places that refresh theTextLen; OnKeyUp is the other. The
    ''' WM_PAINT check reads TextLength directly.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
            If value Is Nothing Then
                theTextLen = 0
            Else
                theTextLen = value.Length
            End If
        End Set
    End Property
#End Region

#Region "Class Code"

#Region "Class Constants"
    ''' <summary>The WM_SETFOCUS constant values (today is a specific one).</summary>
    Private Const WM_SETFOCUS As Integer = &H7
    ''' <summary>The WM_KILLFOCUS constant values (today is a specific one).</summary>
    Private Const WM_KILLFOCUS As Integer = &H8
    ''' <summary>The WM_ERASEBKGND constant values (today is a specific one).</summary>
    Private Const WM_ERASEBKGND As Integer = 14
    ''' <summary>The WM_PAINT constant values (today is a specific one).</summary>
    Private Const WM_PAINT As Integer = &HF
#End Region

#Region "Class Variables"
    ''' <summary>Holds the Prompted Text.</summary>
    Private thePromptedText As String
    ''' <summary>Holds the Prompted Font.</summary>
    Private thePromptedFont As Font = New Font("Verdana", 8, _
       FontStyle.Regular)
    ''' <summary>Holds the Prompted ForeColor.</summary>
    Private thePromptedForeColor As _
        Color = SystemColors.GrayText
    ''' <summary>Holds the select when focus flag.</summary>
    Private theFocusSelect As Boolean = True
    ''' <summary>Holds the draw prompted before flag.</summary>
    Private theDrawPrompted As Boolean = True
    ''' <summary>Holds the text length.</summary>
    Private theTextLen As Integer = 0
#End Region

    ''' <summary>
    ''' Event that catch the WM_KILLFOCUS and WM_SETFOCUS messages to 
    ''' drawing the prompted text when needed.
    ''' </summary>
    ''' <param name="m">The windows message to process.</param>
    ''' <remarks>
    ''' With those messages interception the control gains a 
    ''' faster response and a minimal paint uglines when the
    ''' prompted text is shared with other control like in
    ''' VALRENO.DateTimeBox.
    ''' </remarks>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Focus messages set theDrawPrompted before the base handles them, so the repaint caused
        ' by the focus change already sees the new state. This also overwrites any value assigned
        ' through DrawPrompted.
        Select Case m.Msg
            Case WM_SETFOCUS
                theDrawPrompted = False
            Case WM_KILLFOCUS
                theDrawPrompted = True
        End Select
        MyBase.WndProc(m)
        ' Drawn after the base paint so the prompt lies on top of the native background.
        If m.Msg = WM_PAINT And theDrawPrompted And Me.TextLength = 0 And _
           Not Me.GetStyle(ControlStyles.UserPaint) Then
            Me.DrawText()
        End If
    End Sub

#Region "Class Methods"
    ''' <summary>
    ''' Occurs when a key is pressed while the control has focus
    ''' and updates the text len with the text after the key press.
    ''' </summary>
    ''' <param name="e">Contains the event data.</param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnKeyUp(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyUp(e)
        ' Keeps the cached length in step with typing. Changes that raise no key-up leave it
        ' unchanged until Text is next set.
        theTextLen = Me.TextLength
    End Sub
    ''' <summary>
    ''' Occurs when the control gets focus and depends on the
    ''' theFocusSelect bool value; select al the text.
    ''' </summary>
    ''' <param name="e">Contains the event data.</param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
        ' An empty box is not selected, so the caret is placed normally.
        If Me.Text.Length > 0 And theFocusSelect Then Me.SelectAll()
        MyBase.OnEnter(e)
    End Sub
    ''' <summary>
    ''' Occurs when the text is aligned in a different way and
    ''' redraws the control.
    ''' </summary>
    ''' <param name="e">Contains the event data.</param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnTextAlignChanged(ByVal e As System.EventArgs)
        MyBase.OnTextAlignChanged(e)
        Me.Invalidate()
    End Sub
    ''' <summary>
    ''' The default class constructor.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        ' An initial draw; later draws come from WM_PAINT and from losing focus.
        DrawText()
    End Sub
    ''' <summary>
    ''' Occurs when the control loses focus and depends on the
    ''' theDrawPrompted bool value; draw the prompt text.
    ''' </summary>
    ''' <param name="e">Contains the event data.</param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)
        MyBase.OnLostFocus(e)
        ' Draws immediately instead of waiting for the next WM_PAINT, and checks TextLength here
        ' rather than the cached length.
        If theDrawPrompted And Me.TextLength = 0 Then DrawText()
    End Sub
    ''' <summary>
    ''' Occurs when the control gets focus and before the OnEnter
    ''' event happens.
    ''' </summary>
    ''' <param name="e">Contains the event data.</param>
    ''' <remarks>
    ''' The focus handling is done in WndProc.
    ''' </remarks>
    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        ' Do nothing, all happens in the WndProc.
        MyBase.OnGotFocus(e)
    End Sub
    ''' <summary>
    ''' Prepares the drawing text process.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawText()
        Using g As Graphics = Me.CreateGraphics
            DrawText(g)
        End Using
    End Sub
    ''' <summary>
    ''' Draws the text in the right place and with the right alignment.
    ''' </summary>
    ''' <param name="g">A graphic descriptor.</param>
    ''' <remarks>
    ''' We use some clever TextRenderer instead GDI+ native code.
    ''' The code used calc the text rectangle and position it in 
    ''' a way similar of a TextBox content text.
    ''' </remarks>
    Private Sub DrawText(ByVal g As Graphics)
        ' EndEllipsis ends a prompt wider than the box with "...". NoPadding keeps the text at the
        ' box edge, like the TextBox's own text.
        Dim flags As TextFormatFlags = TextFormatFlags.EndEllipsis Or _
            TextFormatFlags.NoPadding
        Dim rect As Rectangle = Me.ClientRectangle
        Select Case Me.TextAlign
            Case HorizontalAlignment.Center
                flags = flags Or TextFormatFlags.HorizontalCenter
                ' The 1-pixel offsets line the prompt up with where the TextBox draws its text.
                ' Only left alignment also moves it right.
                rect.Offset(0, 1)
            Case HorizontalAlignment.Left
                flags = flags Or TextFormatFlags.Default
                rect.Offset(1, 1)
            Case HorizontalAlignment.Right
                flags = flags Or TextFormatFlags.Right
                rect.Offset(0, 1)
        End Select
        ' The text background is filled with BackColor, so the prompt covers whatever was behind
        ' it.
        TextRenderer.DrawText(g, thePromptedText, thePromptedFont, rect, _
            thePromptedForeColor, Me.BackColor, flags)
    End Sub
#End Region

#End Region

End Class
