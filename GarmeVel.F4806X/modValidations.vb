''' <summary>
''' Provides stateless checks on withholding amounts and social security numbers, and each result
''' depends only on the arguments. The Withheld* functions return True when an amount should be
''' flagged. The Valid* functions return True when input passes, so the two groups have opposite
''' meaning. The percentage checks round the expected amount to cents before comparing it, and they
''' ignore any paid amount of zero or less.
''' </summary>
Module modValidations
    Private cls As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' A paid amount equal to this threshold is not flagged by WithheldMissing_BLine1_2; only
    ''' amounts strictly above it are.
    ''' </summary>
    Private MaxNoWith As Decimal = 1500

    Public Function WithheldMissing_BLine1_2(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
        ' Paid 2000 with 0 withheld gives True, paid 1000 with 0 gives False, and any withholding
        ' larger than the paid amount, such as 50 on 40, gives True.
        If (F4806Paid > MaxNoWith And F4806With = 0) Or (F4806With > F4806Paid) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' This uses the same rule as WithheldMissing_BLine1_2 with a zero threshold, so any positive
    ''' payment with nothing withheld is flagged.
    ''' </summary>
    Public Function WithheldMissing(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
        'Returns True IF All fields must be checked for Zero but Paid
        If (F4806Paid > 0 And F4806With = 0) Or (F4806With > F4806Paid) Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function Withheld_WithPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByVal Percent As Decimal) As Boolean
        ' Math.Round on Decimal rounds midpoints to even, so paid 12.50 at 0.01 gives 0.12 rather
        ' than 0.13. Paid 1000 at 0.1 gives 100.00, so 99.99 is flagged and 100.00 is not.
        Dim PercentamtCol2 As Decimal = Math.Round(F4806Paid * Percent, 2)

        If F4806Paid > 0 Then
            If F4806With < PercentamtCol2 Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    Public Function Withheld_WithPercentRange(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByVal PercentMin As Decimal, ByVal PercentMax As Decimal) As Boolean
        Dim PercentamtCol2Lo As Decimal = Math.Round(F4806Paid * PercentMin, 2)
        Dim PercentamtCol2Hi As Decimal = Math.Round(F4806Paid * PercentMax, 2)

        If F4806Paid > 0 Then
            ' Only an exact match with either rounded endpoint passes. For paid 1000 with 0.07 and
            ' 0.10, 70.00 or 100.00 passes, but 85.00 is flagged.
            If F4806With = PercentamtCol2Lo Or F4806With = PercentamtCol2Hi Then
                Return False
            Else
                Return True
            End If
        Else
            Return False
        End If
    End Function

    Public Function Withheld_WithPercentFromTo(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByVal PercentMin As Decimal, ByVal PercentMax As Decimal) As Boolean
        Dim PercentamtCol2Min As Decimal = Math.Round(F4806Paid * PercentMin, 2)
        Dim PercentamtCol2Max As Decimal = Math.Round(F4806Paid * PercentMax, 2)

        If F4806Paid > 0 Then
            ' The bounds are inclusive, unlike Withheld_WithPercentRange, so with the same inputs
            ' 85.00 passes.
            If F4806With >= PercentamtCol2Min And F4806With <= PercentamtCol2Max Then
                Return False
            Else
                Return True
            End If
        Else
            Return False
        End If
    End Function

    Public Function ValidAmountsPaid(ByVal ParamArray F4806Paid As Decimal()) As Boolean
        Dim Amount As Decimal ' All Amounts Holder
        Dim AmountCol1 As Decimal ' Each Amount Holder
        For Each AmountCol1 In F4806Paid
            Amount = Amount + AmountCol1
        Next
        ' An empty list, or amounts that cancel out such as 5 and -5, sum to zero and fail.
        If Amount = 0 Then
            Return False
        Else
            Return True    'Valid
        End If
    End Function

    'Catches negative numbers
    Public Function ValidPositiveAmounts(ByVal ParamArray Amounts As Decimal()) As Boolean
        Dim counter As Integer = 0
        Dim AmountCol1 As Decimal ' Each Amount Holder

        For Each AmountCol1 In Amounts
            If AmountCol1 < 0 Then
                counter = counter + 1
            End If
        Next

        ' Zero amounts pass and an empty list passes; only a negative entry fails.
        If counter = 0 Then
            Return True    'Valid
        Else
            Return False
        End If
    End Function

    Public Function ValidSocialSecurityNo(ByVal strValue As String, ByRef strError As String, Optional ByVal dt As DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean
        ' strValue must not be Nothing because its Length is read first. The checks run in order,
        ' so only the first failing one sets strError.
        If strValue.Length = 0 Then
            strError = "Please include the social security number."
            Return False
        ElseIf strValue.Length <> 9 Then
            strError = "Please enter a 9 digit social security number."
            Return False
        ElseIf ValidSocialSecurity(strValue) = False Then
            strError = "Invalid social security number."
            Return False
        Else
            Return True
        End If

    End Function

    ' Note: does not check valid number sequences
    Public Function ValidSocialSecurity(ByVal SSN As String) As Boolean
        Select Case SSN
            Case "000000000", "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "123456789"
                Return False
            ' ValidSocialSecurityNo rejects every length other than nine before calling here, so
            ' these twelve-character cases are reached only by direct callers.
            Case "000000000000", "111111111111", "222222222222", "333333333333", "444444444444", "555555555555", "666666666666", "777777777777", "888888888888", "999999999999", "123456789123"
                Return False
        End Select

        Return True
    End Function

End Module
