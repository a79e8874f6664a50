Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Globalization

Namespace Forms
''' <summary>
''' Class to create a percentage textBox
''' </summary>
''' <remarks></remarks>
Public Class PercentTextBox
    Inherits TextBox

    ''' <summary>
    ''' Only Parenthesis changes the output: negatives are then formatted as "(5)" instead of "-5".
    ''' </summary>
    Public Enum NegativeSignType
        Parenthesis
        Dash
    End Enum

#Region "Member Variables, Properties, Constuctor and Private functions"

    Private nAllowNegatives As Boolean = True
    Private nIsNegative As Boolean = False
    ''' <summary>
    ''' nParInt, nParDec and nIsNegative are the parsed state that every format is rebuilt from.
    ''' nParInt holds digits only, with no sign or separators. nParDec stays Nothing until
    ''' InitializeNumberParts first runs.
    ''' </summary>
    Private nParInt As String
    Private nParDec As String
    Private nDecimalPlaces As Integer = 0
    Private nDisplayAllDecimals As Boolean = False
    Private nNegativeSign As NegativeSignType = NegativeSignType.Dash
    Private nShowNegativeColor As Boolean = True
    Private nNegativeColor As Color = Color.Red
    Private nDefaultColor As Color

    <Browsable(True), Category("Percent Box"), Description("Gets/Sets if negatives are allowed.")> _
    Public Property AllowNegatives() As Boolean
        Get
            Return nAllowNegatives
        End Get
        Set(ByVal value As Boolean)
            ' Clearing the flag also drops any negative sign already held, so turning negatives
            ' back on later does not restore the old sign.
            If Not value Then
                nIsNegative = False
            End If
            nAllowNegatives = value
            ' Assigning through the Text override re-parses the formatted result and appends " %".
            ' DecimalPlaces and DisplayAllDecimals do the same.
            Me.Text = ReturnFormatedText(True)
        End Set
    End Property

    <Browsable(True), _
    Category("Percent Box"), _
    Description("Gets/Sets the decimal places to display.")> _
    Public Property DecimalPlaces() As Integer
        Get
            Return nDecimalPlaces
        End Get
        Set(ByVal value As Integer)
            nDecimalPlaces = value
            Me.Text = ReturnFormatedText(True)
        End Set
    End Property

    <Browsable(True), _
    Category("Percent Box"), _
    Description("Gets/Sets the decimal places to display.")> _
    Public Property DisplayAllDecimals() As Boolean
        Get
            Return nDisplayAllDecimals
        End Get
        Set(ByVal value As Boolean)
            nDisplayAllDecimals = value
            Me.Text = ReturnFormatedText(True)
        End Set
    End Property

    <Browsable(True), _
    Category("Percent Box"), _
    Description("Gets/Sets negative color.")> _
    Public Property NegativeColor() As Color
        Get
            Return nNegativeColor
        End Get
        Set(ByVal Value As Color)
            ' Neither colour setter reformats, so a change shows only when the text is next
            ' formatted.
            nNegativeColor = Value
        End Set
    End Property

    <Browsable(True), _
    Category("Percent Box"), _
    Description("Gets/Sets negative color is displayed.")> _
    Public Property ShowNegativeColor() As Boolean
        Get
            Return nShowNegativeColor
        End Get
        Set(ByVal Value As Boolean)
            nShowNegativeColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Gets the control's value.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(True), _
    Category("Percent Box"), _
    Description("Gets/Sets the value.")> _
    Public Property Value() As Double
        Get
            Dim val As Double
            ' A parse failure leaves val at 0. Example: "12.5 %" parses to 12.5 and returns 0.125,
            ' using the current culture.
            Double.TryParse(Text.Replace("%", "").Trim, NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands, Nothing, val)
            Return val / 100.0
        End Get
        Set(ByVal value As Double)
            ' Stored as a percentage, so 0.125 becomes "12.5". Writing MyBase.Text directly means
            ' the suffix is added only once.
            InitializeNumberParts(CStr(value * 100))
            MyBase.Text = ReturnFormatedText(True) + " %"
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the current text in the TextBox.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            ' Unparseable text becomes 0 instead of being rejected.
            If Not Me.IsValid(value) Then
                value = "0"
            End If
            Me.InitializeNumberParts(value.Replace("%", "").Trim)
            MyBase.Text = ReturnFormatedText(True) + " %"
        End Set
    End Property

    ''' <summary>
    ''' The default constructor. Initializes the member variables.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Read after InitializeComponent, whose Text = "0" runs through the Text override and
        ' fills nParInt and nParDec. ReturnFormatedText reads nParDec.Length with no Nothing
        ' check, so no formatting setter may run before that first assignment.
        nDefaultColor = Me.ForeColor

        ' Disable pop-up menu for editing the text in the TextBox
        Me.ContextMenu = New Windows.Forms.ContextMenu()

    End Sub

    ''' <summary>
    ''' Sets the initial text and alignment of the control.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        ' 
        ' PercentTextBox
        ' 
        Me.Text = "0"
        ' 
        ' Align of text is to the right
        ' 
        Me.TextAlign = HorizontalAlignment.Right
        Me.ResumeLayout(False)
    End Sub


#End Region


#Region "Protected Overridden Functions Used to Trap Key Strokes and Handle Events"

    ''' <summary>
    ''' A Protected Overridden which is called when a key is pressed. 
    ''' This is the main entry point in the underlying logic of the control.
    ''' Every keystroke (except for Ctrl+v) represents an update to the
    ''' underlying numeric values and to the display.
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Get the character that is pressed.
        Dim pressedChar As Char = e.KeyChar
        Dim newCursor As Integer = 0
        Dim selLen As Integer

        selLen = 0

        ' Read-only boxes leave before the base call, so the form's KeyPress handlers are not
        ' raised either.
        If Me.ReadOnly Then
            Exit Sub
        End If

        ' Determines whether a character is a control character.
        If Not Char.IsControl(pressedChar) Then

            ' Position of the point in the text before this key, or -1 if there is none. All caret
            ' arithmetic below uses this old layout.
            Dim PointIndex As Integer = Me.Text.IndexOf(".")


            ' Only if digit
            If Char.IsDigit(pressedChar) Then
                Dim strNewText As String
                Dim selectLen As Integer
                Dim selStrt As Integer
                Dim txtLn As Integer

                ' Because each character is totally enclosed in the text length, 
                ' when doing replace from the cursor start instead of replace, 
                ' we insert, creating a new digit, creating a new text length which 
                ' clipped because of the size of Me.DecimalPlaces
                ' Then we subtract Me.DecimalPlaces from the OLD text length and if
                ' the OLD text length is greated that means that we are replacing
                ' that amount from the END of the string, if we do that to a "char"
                ' string then that repesents a replacement from the start of the
                ' string, if we do that with a selection we using another method


                ' Replaces one character in the old string with "pressedChar" 
                ' Old "a,bc|" new "a,b|x" where "|" represents the cursor

                ' This frame set the "strNewText"
                If nParDec.Length > 0 And nParDec.Length = Me.nDecimalPlaces Then

                    ' This is teh replace mode, because the decimalparts.length is = Me.DecimalPlaces

                    If Me.SelectionStart = Me.TextLength Then
                        ' With the caret at the end and a full fraction, the text is kept as it
                        ' is, so the digit is dropped.
                        strNewText = Text
                    Else
                        Dim newCursorPlacement As Integer

                        ' Example: "1.23" with 2 places and the caret at 2, just after the point.
                        ' 2 - (2 - 1) = 1, giving "1." & x & "23" = "1.x23", which SetDecimalPart
                        ' cuts to "x2".
                        newCursorPlacement = Me.nDecimalPlaces - (Me.SelectionStart - PointIndex) + IIf(nIsNegative, 1, 0)
                        If Me.SelectionLength > 0 Then
                            strNewText = Me.Text.Substring(0, Me.SelectionStart) & pressedChar & Me.Text.Substring(Me.SelectionLength + Me.SelectionStart)
                        Else
                            strNewText = Me.Text.Substring(0, Me.SelectionStart) & pressedChar & Me.Text.Substring(Me.SelectionStart, Math.Min(Math.Max(newCursorPlacement + 1, 0), Me.TextLength - Me.SelectionStart))
                        End If

                    End If
                Else
                    strNewText = Me.Text.Substring(0, Me.SelectionStart) & pressedChar & Me.Text.Substring(Me.SelectionStart + Me.SelectionLength)
                End If


                ' An unparseable candidate leaves the parts unchanged. The old value is then
                ' redrawn and the key is lost.
                If IsValid(strNewText) = True Then
                    InitializeNumberParts(strNewText)
                End If

                ' Read before the text is replaced below. That rewrite keeps trailing zeros and
                ' adds no " %", so "1.50" stays as typed until focus leaves.
                txtLn = Me.TextLength
                selStrt = Me.SelectionStart
                selectLen = Me.SelectionLength


                ' NOVALUE FOR this.Text
                ' Old "abc|" new "a,bcx|" 
                ' Old "abc" new "a,bc|"

                MyBase.Text = Me.ReturnFormatedText(False)

                If selectLen = txtLn Then
                    ' Select All and then Press A number
                    newCursor = 1
                ElseIf Me.nDisplayAllDecimals = True Then
                    If selectLen = nDecimalPlaces And selStrt > PointIndex Then
                        newCursor = selStrt + 1
                    Else
                        newCursor = selStrt + selectLen + (Me.TextLength - txtLn) + IIf(selStrt > PointIndex, 1, 0)
                    End If
                Else
                    ' Example: 2 places, "12" with the caret at 2, typing "3": 2 + 0 + (3 - 2) + 0
                    ' = 3, which is just after the new digit.
                    newCursor = selStrt + selectLen + (Me.TextLength - txtLn) + IIf((Me.nDecimalPlaces > 0 And nParDec.Length = Me.nDecimalPlaces), 1, 0)
                End If

                selLen = 0
                ' The text was already rebuilt above, and handling the key stops the TextBox from
                ' inserting the digit a second time.
                e.Handled = True

            Else
                ' If pressedChar is not "digit" nor and "-" considered it a invalid character
                If pressedChar <> "." Then
                    ' Every other printable key is swallowed here, "-" included. A sign therefore
                    ' cannot be typed and arrives only through Text or Value.
                    e.Handled = True
                End If
            End If

            If Me.nDecimalPlaces > 0 And pressedChar = "." Then
                If PointIndex <> -1 Then
                    ' A second point moves the caret past the existing one and selects the
                    ' fraction, so new digits overwrite it. Example: "12.34" gives caret 3 and
                    ' selection length 2.
                    newCursor = PointIndex + 1
                    selLen = Me.nParDec.Length
                    e.Handled = True
                Else
                    ' With no point yet, caret and selection are kept and the key stays unhandled,
                    ' so the TextBox inserts the point itself.
                    newCursor = Me.SelectionStart
                    selLen = Me.SelectionLength

                    If ((Not Me.nIsNegative) Or (Me.nIsNegative And Me.nNegativeSign = NegativeSignType.Dash)) And Me.SelectionStart = Me.TextLength Or (Me.nIsNegative And Me.nNegativeSign = NegativeSignType.Parenthesis And Me.SelectionStart = (Me.Text.Length - 1)) Then
                    Else

                        If pressedChar = "." Then
                            Dim newTextDot As String = Me.Text.Substring(0, Me.SelectionStart) & "." & Me.Text.Substring(Me.SelectionStart + Me.SelectionLength)
                            If IsValid(newTextDot) Then
                                InitializeNumberParts(newTextDot)
                            End If
                        Else
                            e.Handled = True
                        End If

                    End If

                End If

            End If

            ' With zero decimal places a point is never accepted.
            If Me.nDecimalPlaces = 0 And pressedChar = "." Then
                e.Handled = True
            End If

        Else
            If pressedChar = vbBack Then
                Dim newTextBack As String

                ' With no selection, the character before the caret is removed. With a selection,
                ' only the selection is removed. At position 0 with no selection, nothing changes.
                If Me.SelectionStart <> 0 And Me.SelectionLength = 0 Then
                    newTextBack = Me.Text.Substring(0, Me.SelectionStart - 1) & Me.Text.Substring(Me.SelectionStart + Me.SelectionLength)
                Else
                    newTextBack = Me.Text.Substring(0, Me.SelectionStart) & Me.Text.Substring(Me.SelectionStart + Me.SelectionLength)
                End If

                If Me.IsValid(newTextBack) Then
                    InitializeNumberParts(newTextBack)
                End If

                ' Shifted by the number of characters removed outside the selection, measured before
                ' reformatting. Example: "123" with the caret at 3 gives 3 + 0 - (3 - 2) = 2.
                newCursor = Me.SelectionStart + Me.SelectionLength - (Me.TextLength - newTextBack.Length)
                MyBase.Text = Me.ReturnFormatedText(False)
                e.Handled = True
            End If
        End If

        ' Clamped because the shifts above can fall below 0.
        Me.SelectionStart = IIf((newCursor < 0), 0, newCursor)
        Me.SelectionLength = selLen

        MyBase.OnKeyPress(e)

    End Sub 'OnKeyPress

    ''' <summary>
    ''' A Protected Overridden function that catches all non-character keys 
    ''' like the Delete key, the Home key etc.
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)

        Dim keyCode As Keys = e.KeyCode
        Dim pk As String
        Dim s As Integer

        If keyCode = System.Windows.Forms.Keys.Delete Then
            Dim startPos As Int32 = Me.SelectionStart
            ' Delete at the end has nothing to remove. Otherwise it cuts the character after the
            ' caret, or the selection if there is one.
            If startPos = Me.TextLength Then
                pk = Me.Text
            ElseIf Me.SelectionLength = 0 Then
                pk = Me.Text.Substring(0, Me.SelectionStart) + Me.Text.Substring(Me.SelectionStart + Me.SelectionLength + 1)
            Else
                pk = Me.Text.Substring(0, Me.SelectionStart) + Me.Text.Substring(Me.SelectionStart + Me.SelectionLength)
            End If

            If IsValid(pk) = True Then
                InitializeNumberParts(pk)
            End If


            ' The caret stays where it was. Example: "1234" with the caret at 1 becomes "134", and
            ' the caret stays at 1.
            s = Me.SelectionStart

            MyBase.Text = ReturnFormatedText(False)
            e.Handled = True

            Me.SelectionStart = IIf(s < 0, 0, s)

        End If

        MyBase.OnKeyDown(e)

    End Sub


#End Region


#Region "Protected Overridden Functions that Deals with the Paste Function"

    ''' <summary>
    ''' A Protected Overridden function that swallows Ctrl+V and Shift+Insert (Paste Function).
    ''' </summary>
    ''' <param name="msg"></param>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' Returning True consumes only these exact chords before the TextBox handles them.
        ' Together with the empty context menu, paste is offered neither by keyboard nor by
        ' right-click.
        If keyData = (Keys.V Or Keys.Control) _
        Or keyData = (Keys.Insert Or Keys.Shift) Then
            Return True
        Else
            Return MyBase.ProcessCmdKey(msg, keyData)
        End If
    End Function
#End Region


#Region "Protected Overridden Functions that Deal With Focus"

    ''' <summary>
    ''' A Protected Overridden function that is called when the control loses focus. 
    ''' Displays the negative value appropriately in the form.
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)
        ' Leaving the box trims trailing zeros and puts the " %" suffix back. Typing never adds
        ' the suffix.
        MyBase.OnLostFocus(e)
        'this command is to add % symbol
        MyBase.Text = ReturnFormatedText(True) + " %"
    End Sub

    ''' <summary>
    ''' A Protected Overridden function that is called when the control 
    ''' gets focus. Only remove the "," and the "%" to facilitate the 
    ''' the edition.
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        ' MyBase.Text bypasses the Text override, so the stripped text is not re-parsed and the
        ' stored parts stay as they were.
        MyBase.Text = Me.Text.Replace(",", "")
        MyBase.Text = Me.Text.Replace(" %", "").Trim()
    End Sub


#End Region


#Region "Private Functions used to Manipulate the Strings"

    ''' <summary>
    ''' A Private function that gets the Integer part from s.
    ''' </summary>
    ''' <param name="s">String from where s get a Integer part</param>
    ''' <remarks></remarks>
    Private Sub SetIntegerPart(ByVal s As String)
        ' Examples: "-12.5" and "(12.5" both give "12". "(12)" gives "12" through the Length - 2
        ' cut, which fits because without a point intPart equals s.
        If s.Length = 0 Then
            s = "0"
        End If
        Dim stuff() As String = s.Split(".")
        Dim intPart As String = ""
        intPart = stuff(0)
        If intPart.StartsWith("-") Or intPart.StartsWith("(") Then
            If intPart.EndsWith(")") Then
                intPart = intPart.Substring(1, s.Length - 2)
            Else
                intPart = intPart.Substring(1)
            End If
        Else
            intPart = intPart.Substring(0)
        End If
        nParInt = intPart
    End Sub

    ''' <summary>
    ''' A Private function that gets the Decimal part for s.
    ''' </summary>
    ''' <param name="s">String from where s get a Decimal part</param>
    ''' <remarks></remarks>
    Private Sub SetDecimalPart(ByVal s As String)
        ' Truncates rather than rounds: "12.3456" with 2 places gives "34". With
        ' DisplayAllDecimals, "12.3" is padded to "30". Padding never exceeds the place count, so
        ' the later cut cannot remove it.
        If s.Length = 0 Then
            s = "0"
        End If
        Dim stuff() As String = s.Split(".")
        Dim decPart As String = ""
        If stuff.Length = 2 Then
            decPart = stuff(1)
            If decPart.EndsWith(")") Then
                decPart = decPart.Substring(0, decPart.Length - 1)
            Else
                decPart = decPart.Substring(0, decPart.Length)
            End If
        End If

        If Me.nDisplayAllDecimals = True And decPart.Length < nDecimalPlaces Then
            decPart = decPart.PadRight(nDecimalPlaces, "0")
        End If

        If decPart.Length > nDecimalPlaces Then
            decPart = decPart.Substring(0, nDecimalPlaces)
        End If

        nParDec = decPart
    End Sub

    ''' <summary>
    ''' A Private function that gets the sign (positive or negative) for s.
    ''' </summary>
    ''' <param name="s">String from where s get a sign</param>
    ''' <remarks></remarks>
    Private Sub SetSign(ByVal s As String)
        Dim val As Decimal
        ' A parse failure leaves 0, and zero is never negative, so "-0" loses its sign.
        ' Parentheses count as negative.
        Decimal.TryParse(s, NumberStyles.AllowLeadingSign Or NumberStyles.AllowParentheses Or NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands, Nothing, val)
        nIsNegative = val < 0
    End Sub

    ''' <summary>
    ''' A Private function that Gets and set all the member's values splitting s into parts
    ''' </summary>
    ''' <param name="s">String from where s get all the members' values</param>
    ''' <remarks></remarks>
    Private Sub InitializeNumberParts(ByVal s As String)
        ' Separators and " %" are removed first so the split on "." sees only the sign, digits and
        ' point.
        If s.Length = 0 Then
            s = "0"
        End If
        s = s.Replace(",", "").Replace(" %", "").Trim
        SetIntegerPart(s)
        SetDecimalPart(s)
        SetSign(s)
    End Sub

    Private Function IsValid(ByVal s As String) As Boolean
        ' Blank text counts as valid and means 0, so clearing the box yields 0.
        If s.Trim.Length = 0 Then
            s = "0"
        End If
        s = s.Replace(",", "")
        s = s.Replace(" %", "").Trim
        Dim val As Decimal
        Return Decimal.TryParse(s, NumberStyles.AllowLeadingSign Or NumberStyles.AllowParentheses Or NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands, Nothing, val)
    End Function
    ''' <summary>
    ''' Returns the formatted percent(d) for the member variable values 
    ''' of the control.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ReturnFormatedText(ByVal removeZeroes As Boolean) As String

        Dim sReturnValue As String
        Dim lDecimalPlaces As Integer = 0
        Dim stSign As String
        Dim boolUseParenthesis As Boolean = False
        stSign = ""

        If nDisplayAllDecimals Then
            lDecimalPlaces = nDecimalPlaces
        ElseIf nDecimalPlaces > 0 And nParDec.Length > 0 Then
            If nParDec.Length >= nDecimalPlaces Then
                lDecimalPlaces = Me.nDecimalPlaces
            Else
                lDecimalPlaces = nParDec.Length
            End If
        End If

        If nNegativeSign = NegativeSignType.Parenthesis Then
            boolUseParenthesis = True
        End If

        ' Formatting also sets ForeColor, so the colour follows the sign on every rebuild. With
        ' negatives disallowed the sign is dropped, and -5 shows as 5.
        If nIsNegative And nAllowNegatives Then
            stSign = "-"
            If nShowNegativeColor Then
                Me.ForeColor = nNegativeColor
            Else
                Me.ForeColor = nDefaultColor
            End If
        Else
            Me.ForeColor = nDefaultColor
        End If

        ' Trailing zeros are trimmed only in final formatting. Example: nParDec "500" with 3
        ' places counts 2 zeros, so 1 place is shown.
        If Not Me.nDisplayAllDecimals And lDecimalPlaces > 0 And removeZeroes Then
            Dim intTrailingZeros As Integer = 0
            For i As Integer = nParDec.Length - 1 To 0 Step -1
                If nParDec.Substring(i, 1) <> "0" Then
                    Exit For
                End If
                intTrailingZeros = intTrailingZeros + 1
            Next
            If nParDec.Length - intTrailingZeros < lDecimalPlaces Then
                lDecimalPlaces = nParDec.Length - intTrailingZeros
            End If
        End If

        ' FormatNumber adds the current culture's group separators, and uses parentheses instead
        ' of a minus when NegativeSign is Parenthesis.
        sReturnValue = stSign & nParInt & IIf(lDecimalPlaces = 0, "", "." & nParDec)
        Dim number As Decimal
        Decimal.TryParse(sReturnValue, NumberStyles.AllowLeadingSign Or NumberStyles.AllowParentheses Or NumberStyles.AllowDecimalPoint Or NumberStyles.AllowThousands, Nothing, number)
        Return FormatNumber(number, lDecimalPlaces, TriState.UseDefault, boolUseParenthesis, TriState.UseDefault)


    End Function

#End Region


End Class
End Namespace
