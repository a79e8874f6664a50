''' <summary>
''' Checks of the 480.7C fields (007 links this file for its payee checks); each Valid* returns True when the value is acceptable, each
''' Withheld_* returns True when the withholding must be flagged.
''' </summary>
Module modValidations
    Private Utilities As New VALRENO.Utilities.Functions

    ''' <summary>
    ''' Flags a withholding below the rate: paid 1000 at 0.20 flags anything under 200.00. Zero or
    ''' negative paid is never flagged.
    ''' </summary>
    Public Function Withheld_WithPercent(ByVal Paid As Decimal, ByVal Withheld As Decimal, ByVal Percent As Decimal) As Boolean
        If Paid > 0 Then
            Return Withheld < Math.Round(Paid * Percent, 2)
        End If
        Return False
    End Function

    ''' <summary>
    ''' Only an exact match to one of the two rounded amounts passes: paid 1000 at 0.10 and 0.20
    ''' accepts 100.00 or 200.00 and flags 150.00.
    ''' </summary>
    Public Function Withheld_WithPercentRange(ByVal Paid As Decimal, ByVal Withheld As Decimal, ByVal PercentMin As Decimal, ByVal PercentMax As Decimal) As Boolean
        If Paid > 0 Then
            Return Not (Withheld = Math.Round(Paid * PercentMin, 2) Or Withheld = Math.Round(Paid * PercentMax, 2))
        End If
        Return False
    End Function

    Public Function ValidSocialSecurityNo(ByVal strValue As String, ByRef strError As String, Optional ByVal dt As DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean
        If strValue.Length = 0 Then
            strError = "Please include the social security number."
            Return False
        ElseIf strValue.Length <> 9 OrElse Not IsNumeric(strValue) Then
            strError = "Please enter a 9 digit social security number."
            Return False
        ElseIf Utilities.IsRepetitiveNumber(strValue, 9) Or Utilities.IsConsecutiveNumber(strValue, 9) Then
            strError = "Invalid social security number."
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The record holds 40 characters of name.
    ''' </summary>
    Public Function ValidName(ByVal strValue As String) As Boolean
        Return strValue.Trim.Length > 0 AndAlso strValue.Trim.Length <= 40
    End Function

    ''' <summary>
    ''' FormType 1 allows 22 characters, 2 allows 35; a value given has at least 4.
    ''' </summary>
    Public Function ValidAddress(ByVal strValue As String, ByVal FormType As Integer, Optional ByVal AllowNull As Boolean = False) As Boolean
        Dim max As Integer = If(FormType = 1, 22, 35)
        If strValue.Length = 0 Then Return AllowNull
        Return strValue.Length >= 4 And strValue.Length <= max
    End Function

    ''' <summary>
    ''' FormType 1 allows 22 characters, 2 allows 13; at least 4.
    ''' </summary>
    Public Function ValidCity(ByVal strValue As String, ByVal FormType As Integer) As Boolean
        Dim max As Integer = If(FormType = 1, 22, 13)
        Return strValue.Length >= 4 And strValue.Length <= max
    End Function

    ''' <summary>
    ''' Exactly 2 characters, neither a digit.
    ''' </summary>
    Public Function ValidState(ByVal strValue As String) As Boolean
        If strValue.Trim.Length <> 2 Then Return False
        For Each c As Char In strValue
            If Char.IsDigit(c) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Five digits or nine (ZIP+4, a hyphen allowed between), not all zeros.
    ''' </summary>
    Public Function ValidZipCode(ByVal strValue As String) As Boolean
        Dim digits As String = strValue.Trim.Replace("-", "")
        If Not (digits.Length = 5 Or digits.Length = 9) Then Return False
        For Each c As Char In digits
            If Not Char.IsDigit(c) Then Return False
        Next
        Return digits.Substring(0, 5) <> "00000"
    End Function

    ''' <summary>
    ''' Type of distribution as the import writes it: L (lump sum) 1, P (partial) 2, A (annuity) 3;
    ''' a digit 1-3 is taken as is, anything else gives 0.
    ''' </summary>
    Public Function GetoptFormDist(ByVal Value As String) As Integer
        Select Case UCase(Trim(Value))
            Case "L", "1" : Return 1
            Case "P", "2" : Return 2
            Case "A", "3" : Return 3
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Type of plan: G (governmental) 1, P (private) 2, N (non-qualified) 3; a digit 1-3 is taken
    ''' as is, anything else gives 0.
    ''' </summary>
    Public Function GetoptPlan(ByVal Value As String) As Integer
        Select Case UCase(Trim(Value))
            Case "G", "1" : Return 1
            Case "P", "2" : Return 2
            Case "N", "3" : Return 3
        End Select
        Return 0
    End Function
End Module
