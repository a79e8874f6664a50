Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Globalization

Namespace Forms
''' <summary>
''' Class to create a numeric textBox holding a Decimal Value shown with DecimalPlaces.
''' </summary>
''' <remarks>Sibling of PercentTextBox, without the " %" and the /100.</remarks>
Public Class NumericTextBox
    Inherits TextBox

    ''' <summary>
    ''' The forms name the same few behaviours under several names: a leading minus, a trailing
    ''' minus, parentheses, or no sign at all (the negative colour alone shows it).
    ''' </summary>
    Public Enum NegativeSignType
        Minus
        BEFORE = Minus
        BeginMinus = Minus
        Leading = Minus
        Left = Minus
        LeftSide = Minus
        Prefix = Minus
        Standard = Minus
        Use_Minus_Sign = Minus
        TRAILING
        LeftParenthesis
        NONE
    End Enum

#Region "Member Variables, Properties, Constuctor and Private functions"

    Private nValue As Decimal = 0
    Private nIsBlank As Boolean = False
    Private nFormatting As Boolean = False
    Private nAllowNegatives As Boolean = True
    Private nDecimalPlaces As Integer = 0
    Private nDisplayAllDecimals As Boolean = False
    Private nNegativeSign As NegativeSignType = NegativeSignType.Minus
    Private nShowNegativeColor As Boolean = True
    Private nNegativeColor As Color = Color.Red
    Private nDefaultColor As Color

    <Browsable(True), Category("Numeric Box"), Description("Gets/Sets if negatives are allowed.")> _
    Public Property AllowNegatives() As Boolean
        Get
            Return nAllowNegatives
        End Get
        Set(ByVal value As Boolean)
            ' As in PercentTextBox, clearing the flag drops the sign of the value held.
            nAllowNegatives = value
            nValue = RoundValue(nValue)
            ShowValue()
        End Set
    End Property

    <Browsable(True), Category("Numeric Box"), Description("Gets/Sets the decimal places to display.")> _
    Public Property DecimalPlaces() As Integer
        Get
            Return nDecimalPlaces
        End Get
        Set(ByVal value As Integer)
            nDecimalPlaces = value
            nValue = RoundValue(nValue)
            ShowValue()
        End Set
    End Property

    <Browsable(True), Category("Numeric Box"), Description("Gets/Sets if all the decimal places are displayed.")> _
    Public Property DisplayAllDecimals() As Boolean
        Get
            Return nDisplayAllDecimals
        End Get
        Set(ByVal value As Boolean)
            nDisplayAllDecimals = value
            ShowValue()
        End Set
    End Property

    <Browsable(True), Category("Numeric Box"), Description("Gets/Sets how a negative is shown.")> _
    Public Property NegativeSign() As NegativeSignType
        Get
            Return nNegativeSign
        End Get
        Set(ByVal value As NegativeSignType)
            nNegativeSign = value
            ShowValue()
        End Set
    End Property

    <Browsable(True), Category("Numeric Box"), Description("Gets/Sets negative color.")> _
    Public Property NegativeColor() As Color
        Get
            Return nNegativeColor
        End Get
        Set(ByVal Value As Color)
            nNegativeColor = Value
            ShowColor()
        End Set
    End Property

    <Browsable(True), Category("Numeric Box"), Description("Gets/Sets negative color is displayed.")> _
    Public Property ShowNegativeColor() As Boolean
        Get
            Return nShowNegativeColor
        End Get
        Set(ByVal Value As Boolean)
            nShowNegativeColor = Value
            ShowColor()
        End Set
    End Property

    ''' <summary>
    ''' The colour of a positive value; a negative one takes NegativeColor.
    ''' </summary>
    Public Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As Color)
            nDefaultColor = value
            ShowColor()
        End Set
    End Property

    ''' <summary>
    ''' Gets/Sets the value, rounded to DecimalPlaces. A blank box reads 0.
    ''' </summary>
    <Browsable(True), Category("Numeric Box"), Description("Gets/Sets the value.")> _
    Public Property Value() As Decimal
        Get
            Return nValue
        End Get
        Set(ByVal value As Decimal)
            nValue = RoundValue(value)
            nIsBlank = False
            ShowValue()
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the current text. Any number text is taken (a sign before or after, or
    ''' parentheses); what is not a number becomes 0, and blank stays blank (a null in the data).
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            nIsBlank = value Is Nothing OrElse value.Trim.Length = 0
            nValue = ParseValue(value)
            ShowValue()
        End Set
    End Property

    ''' <summary>
    ''' The default constructor. Initializes the member variables.
    ''' </summary>
    Public Sub New()
        Me.TextAlign = HorizontalAlignment.Right
        Me.Text = "0"
        AddHandler Me.DataBindings.CollectionChanged, AddressOf DataBindings_CollectionChanged
    End Sub

    ''' <summary>
    ''' A binding on Text writes back the value held, converted to the type of the data, and a blank
    ''' box as a null: Mono's Binding parses neither separators, a sign after the number, parentheses
    ''' nor a blank.
    ''' </summary>
    Private Sub DataBindings_CollectionChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
        Dim b As Binding = TryCast(e.Element, Binding)
        If e.Action = CollectionChangeAction.Add AndAlso b IsNot Nothing AndAlso b.PropertyName = "Text" Then
            AddHandler b.Parse, AddressOf Binding_Parse
        End If
    End Sub

    Private Sub Binding_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If Not TypeOf e.Value Is String OrElse e.DesiredType Is GetType(String) OrElse e.DesiredType Is GetType(Object) Then Exit Sub
        If CStr(e.Value).Trim.Length = 0 Then
            e.Value = DBNull.Value
        Else
            e.Value = Convert.ChangeType(ParseValue(CStr(e.Value)), If(Nullable.GetUnderlyingType(e.DesiredType), e.DesiredType))
        End If
    End Sub

    Private Function RoundValue(ByVal d As Decimal) As Decimal
        If Not nAllowNegatives Then d = Math.Abs(d)
        Return Math.Round(d, nDecimalPlaces, MidpointRounding.AwayFromZero)
    End Function

    Private Function ParseValue(ByVal s As String) As Decimal
        Dim d As Decimal
        If s IsNot Nothing Then
            Decimal.TryParse(s.Trim, NumberStyles.Number Or NumberStyles.AllowParentheses, Nothing, d)
        End If
        Return RoundValue(d)
    End Function

    ''' <summary>
    ''' The value as shown when the box is not being edited.
    ''' </summary>
    Private Function FormatValue() As String
        If nIsBlank Then Return ""
        Dim s As String = Math.Abs(nValue).ToString(IIf(nDisplayAllDecimals, "N" & nDecimalPlaces, "#,##0" & IIf(nDecimalPlaces > 0, "." & New String("#"c, nDecimalPlaces), "")))
        If nValue < 0 Then
            Select Case nNegativeSign
                Case NegativeSignType.TRAILING
                    s = s & "-"
                Case NegativeSignType.LeftParenthesis
                    s = "(" & s & ")"
                Case NegativeSignType.NONE
                Case Else
                    s = "-" & s
            End Select
        End If
        Return s
    End Function

    Private Sub ShowValue()
        nFormatting = True
        MyBase.Text = FormatValue()
        nFormatting = False
        ShowColor()
    End Sub

    Private Sub ShowColor()
        If nValue < 0 And nShowNegativeColor Then
            MyBase.ForeColor = nNegativeColor
        Else
            MyBase.ForeColor = nDefaultColor
        End If
    End Sub

#End Region

#Region "Protected Overridden Functions"

    ''' <summary>
    ''' Keeps Value in step with what is typed or pasted.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        If Not nFormatting Then
            nIsBlank = String.IsNullOrEmpty(Trim(MyBase.Text))
            nValue = ParseValue(MyBase.Text)
            ShowColor()
        End If
        MyBase.OnTextChanged(e)
    End Sub

    ''' <summary>
    ''' Lets through digits, one decimal point when there are decimal places, and a leading minus
    ''' when negatives are allowed.
    ''' </summary>
    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim rest As String = Me.Text.Remove(Me.SelectionStart, Me.SelectionLength)
        Dim point As String = NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
        If Char.IsControl(e.KeyChar) Or Char.IsDigit(e.KeyChar) Then
        ElseIf e.KeyChar = point And nDecimalPlaces > 0 And Not rest.Contains(point) Then
        ElseIf e.KeyChar = "-"c And nAllowNegatives And Me.SelectionStart = 0 And Not rest.Contains("-") Then
        Else
            e.Handled = True
        End If
        MyBase.OnKeyPress(e)
    End Sub

    ''' <summary>
    ''' Shows the plain number (no separators, a leading minus) for editing.
    ''' </summary>
    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        If Me.ReadOnly Or nIsBlank Then Exit Sub
        nFormatting = True
        MyBase.Text = nValue.ToString(IIf(nDisplayAllDecimals, "F" & nDecimalPlaces, "0" & IIf(nDecimalPlaces > 0, "." & New String("#"c, nDecimalPlaces), "")))
        nFormatting = False
        Me.SelectAll()
    End Sub

    ''' <summary>
    ''' Formats again on leaving, before Validating and Validated are raised.
    ''' </summary>
    Protected Overrides Sub OnLeave(ByVal e As System.EventArgs)
        ShowValue()
        MyBase.OnLeave(e)
    End Sub

#End Region

End Class
End Namespace
