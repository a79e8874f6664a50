''' <summary>
''' Checks data typed into wage and withholding tax forms one field at a time, grouped into nested
''' classes for form choice, personal and address data, W-2 amounts, 480-series amounts, summary
''' totals and proxy settings. Every check returns True to accept and False to reject. Overloads
''' that take a ByRef strError fill it with text from GetTextLanguage, given an English and a
''' Spanish string; overloads without it only return the Boolean. W2WagesInfo and F480WagesInfo keep
''' a per-instance DisplayMessage flag, set by their constructors, that decides whether message
''' boxes appear, and many W-2 checks take amounts ByRef and set them to zero when they fail. Yes/No
''' prompts store the user's answer in a ByRef flag that the caller owns, so repeating a call after
''' a Yes accepts the value without asking again.
''' </summary>
Public Class ValidateInfo

    ''' <summary>
    ''' Holds a single stateless check on which output forms the user picked.
    ''' </summary>
    Public Class EntityInfoConfirm

        ''' <summary>
        ''' Fails only when all three flags are False; any one True passes. On failure it always
        ''' shows a message box, since this class has no DisplayMessage flag, and it also puts the
        ''' same text in strError.
        ''' </summary>
        Public Function ValidChoosedForm(ByVal W2Checked As Boolean, ByVal F480Checked As Boolean, ByVal BothChecked As Boolean, ByRef strError As String) As Boolean

            If W2Checked = False And F480Checked = False And BothChecked = False Then

                MsgBox(GetTextLanguage("Please select a form to create.", "Favor de seleccionar el formulario a crear."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                strError = GetTextLanguage("Please select a form to create.", "Favor de seleccionar el formulario a crear.")
                Return False
            Else
                Return True
            End If


        End Function
    End Class

    ''' <summary>
    ''' Stateless checks for names, addresses, codes and identification numbers. Overloads with
    ''' strError serve interactive entry. Overloads taking FormType size their limits by form, and
    ''' only FormType 1 and 2 are given a maximum. Methods that call strValue.Length directly raise
    ''' NullReferenceException for Nothing; those that test Trim(strValue) first treat Nothing as
    ''' blank, because Trim returns an empty string for Nothing.
    ''' </summary>
    Public Class BasicInfo

        ''' <summary>
        ''' Length is measured without trimming, so a name of only spaces passes. Any other
        ''' non-empty text passes as well, since there is no minimum beyond one character.
        ''' </summary>
        Public Function ValidCompanyName(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Company Name.", "Favor de incluir el Nombre de la Compañia.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Blankness is judged after Trim, but the 2-character minimum uses the untrimmed length.
        ''' Example: " A" is not blank and has length 2, so it passes, while "A" reaches the second
        ''' test and fails it.
        ''' </summary>
        Public Function ValidFirstName(ByVal strValue As String, ByRef strError As String) As Boolean
            If Trim(strValue).Length = 0 Then
                strError = GetTextLanguage("Please include the first name.", "Favor de incluir el Nombre.")
                Return False
            ElseIf strValue.Length < 2 Then
                strError = GetTextLanguage("Please include a minimum of 2 characters for the first name.", "Favor de incluir como minimo 2 letras en el nombre.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' FormType 1 allows 2 to 15 characters and FormType 2 allows 2 to 30. Any other FormType
        ''' leaves max at 0, so every non-empty value exceeds it and fails. Example: a 16-character
        ''' name passes with FormType 2 and fails with FormType 1. No message is produced and
        ''' nothing is trimmed.
        ''' </summary>
        Public Function ValidFirstName(ByVal strValue As String, ByVal FormType As Integer) As Boolean
            Dim max As Integer = 0
            If FormType = 1 Then max = 15
            If FormType = 2 Then max = 30

            If strValue.Length = 0 Then
                Return False
            ElseIf strValue.Length < 2 Or strValue.Length > max Then
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Accepts only empty or single-character text, so the middle name can be at most one
        ''' initial: "J" passes and "Jo" fails.
        ''' </summary>
        Public Function ValidMiddleName(ByVal strValue As String) As Boolean
            If strValue.Length = 0 Or strValue.Length = 1 Then
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Same pattern as ValidFirstName with a minimum of 3 untrimmed characters and no maximum.
        ''' Example: "Li" fails with the length message and "Lee" passes.
        ''' </summary>
        Public Function ValidSurname(ByVal strValue As String, ByRef strError As String) As Boolean
            If Trim(strValue).Length = 0 Then
                strError = GetTextLanguage("Please include the surnames.", "Favor de incluir los apellidos.")
                Return False
            ElseIf strValue.Length < 3 Then
                strError = GetTextLanguage("Please include a minimum of 3 characters for the surname.", "Favor de incluir como minimo 3 letras en el apellido.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Allows 2 to 20 untrimmed characters with no message. The minimum differs from the
        ''' strError overload's 3, so "Li" passes here and fails there.
        ''' </summary>
        Public Function ValidSurname(ByVal strValue As String) As Boolean
            If strValue.Length = 0 Then
                Return False
            ElseIf strValue.Length < 2 Or strValue.Length > 20 Then
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Checks blankness after trimming and then a minimum of 4 untrimmed characters, with no
        ''' maximum, so "PO 1" passes.
        ''' </summary>
        Public Function ValidAddress(ByVal strValue As String, ByRef strError As String) As Boolean
            If Trim(strValue).Length = 0 Then
                strError = GetTextLanguage("Please include the postal address.", "Favor de incluir la dirección postal.")
                Return False
            ElseIf strValue.Length < 4 Then
                strError = GetTextLanguage("Please include a minimum of 4 characters for the postal address.", "Favor de incluir como minimo 4 letras en la dirección postal.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' FormType 1 caps the length at 22 and FormType 2 at 35; other values leave max at 0. An
        ''' empty value passes only when AllowNull is True. Any non-empty value must be 4 to max
        ''' characters. Example with FormType 1: "" fails by default, "" with AllowNull True passes,
        ''' "12 Main St" (10 characters) passes and 23 characters fail.
        ''' </summary>
        Public Function ValidAddress(ByVal strValue As String, ByVal FormType As Integer, Optional ByVal AllowNull As Boolean = False) As Boolean
            Dim max As Integer = 0
            Select Case FormType
                Case 1 : max = 22
                Case 2 : max = 35
            End Select

            If strValue.Length = 0 And Not AllowNull Then
                Return False
            ElseIf strValue.Length > 0 And (strValue.Length < 4 Or strValue.Length > max) Then
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Runs three stages in order: not blank after trimming, at least 4 untrimmed characters,
        ''' then a scan that rejects the value at the first character IsNumeric accepts. Example:
        ''' "Area5" passes the first two stages and fails the scan at its fifth character with the
        ''' valid-municipality message.
        ''' </summary>
        Public Function ValidCity(ByVal strValue As String, ByRef strError As String) As Boolean
            If Trim(strValue).Length = 0 Then
                strError = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
                Return False
            ElseIf strValue.Length < 4 Then
                strError = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como minimo 4 letras en el municipio.")
                Return False
            Else
                Dim a As Integer = strValue.Length
                Dim i As Integer
                ' Mid is 1-based, so i runs from 1 through the length and each call takes a
                ' one-character slice for IsNumeric to test.
                For i = 1 To a
                    If IsNumeric(Mid(strValue, i, 1)) Then
                        strError = GetTextLanguage("Please enter a valid municipality.", "Favor de entrar un municipio válido.")
                        Return False
                    End If
                Next i
                Return True
            End If
        End Function

        ''' <summary>
        ''' FormType 1 allows 4 to 22 characters and FormType 2 allows 4 to 13. There is no digit
        ''' scan here, so "Area5" passes with either form type although the strError overload
        ''' rejects it.
        ''' </summary>
        Public Function ValidCity(ByVal strValue As String, ByVal FormType As Integer) As Boolean
            Dim max As Integer = 0
            Select Case FormType
                Case 1 : max = 22
                Case 2 : max = 13
            End Select

            If strValue.Length = 0 Then
                Return False
            ElseIf strValue.Length < 4 Or strValue.Length > max Then
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Requires exactly two untrimmed characters, neither of which IsNumeric accepts. Example:
        ''' "ABC" fails the length test, "P1" fails the scan and "PR" passes.
        ''' </summary>
        Public Function ValidState(ByVal strValue As String, ByRef strError As String) As Boolean
            If Trim(strValue).Length = 0 Then
                strError = GetTextLanguage("Please include the state.", "Favor de incluir el estado.")
                Return False
            ElseIf strValue.Length <> 2 Then
                strError = GetTextLanguage("Please include a minimum of 2 characters for the state.", "Favor de incluir como minimo 2 letras en el estado.")
                Return False
            Else
                Dim a As Integer = strValue.Length
                Dim i As Integer
                For i = 1 To a
                    ' A numeric character sets strError and returns False.
                    If IsNumeric(Mid(strValue, i, 1)) Then
                        strError = GetTextLanguage("Please enter a valid state.", "Favor de entrar un estado válido.")
                        Return False
                    End If
                Next i
                Return True
            End If
        End Function

        ''' <summary>
        ''' Same rule as the strError overload, exactly two characters with no digit, but it returns
        ''' only the Boolean.
        ''' </summary>
        Public Function ValidState(ByVal strValue As String) As Boolean
            If strValue.Length = 0 Then
                Return False
            ElseIf strValue.Length <> 2 Then
                Return False
            Else
                Dim a As Integer = strValue.Length
                Dim i As Integer
                For i = 1 To a
                    If IsNumeric(Mid(strValue, i, 1)) Then
                        Return False
                    End If
                Next i
                Return True
            End If
        End Function

        ''' <summary>
        ''' Runs three stages: trimmed length of at least 5, every untrimmed character a digit, then
        ''' the value must not appear in the fixed list below. There is no upper length limit.
        ''' Example: "00501" passes all three; "1234" fails the length; "12345" passes the digit
        ''' scan and is then rejected by the list.
        ''' </summary>
        Public Function ValidZipCode(ByVal strValue As String, ByRef strError As String) As Boolean

            If strValue.Trim.Length < 5 Then
                strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.")
                Return False
            Else
                Dim a As Integer = strValue.Length
                Dim i As Integer
                For i = 1 To a
                    If Not IsNumeric(Mid(strValue, i, 1)) Then
                        strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.")
                        Return False
                    End If
                Next i
            End If

            ' Select Case matches exact strings: one digit repeated five or nine times, and the
            ' ascending runs "12345", "123456789" and "012345678". Values outside the list pass,
            ' so a ten-digit string of ones is accepted.
            Select Case strValue
                Case "11111" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "22222" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "33333" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "44444" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "55555" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "66666" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "77777" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "88888" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "99999" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "00000" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "12345" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "111111111" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "222222222" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "333333333" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "444444444" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "555555555" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "666666666" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "777777777" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "888888888" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "999999999" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "000000000" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "123456789" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
                Case "012345678" : strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir código postal válido.") : Return False
            End Select

            Return True
        End Function

        ''' <summary>
        ''' A non-digit character sets strError and returns False. After that, ValidPhoneNo's
        ''' result alone decides.
        ''' </summary>
        Public Function ValidPhoneNumber(ByVal strValue As String, ByRef strError As String) As Boolean
            ' The digit scan walks the untrimmed value, while ValidPhoneNo receives the trimmed
            ' one. For an empty string the loop runs zero times and the result rests on
            ' ValidPhoneNo alone. Both failure paths set the same text.
            Dim a As Integer = strValue.Length
            Dim i As Integer
            For i = 1 To a
                If Not IsNumeric(Mid(strValue, i, 1)) Then
                    strError = GetTextLanguage("Please enter a valid Phone Number. Remember to include the Area Code.", "Favor de incluir un Numero de Teléfono valido. Recuerde incluir el codigo de area.")
                    Return False
                End If
            Next i

            If ValidPhoneNo(Trim(strValue)) = False Then
                strError = GetTextLanguage("Please enter a valid Phone Number. Remember to include the Area Code.", "Favor de incluir un Numero de Teléfono valido. Recuerde incluir el codigo de area.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Only text that is blank after trimming, or exactly "00000", fails. Neither length nor
        ''' digits are checked, so "ABC" passes.
        ''' </summary>
        Public Function ValidZipCode_4806C(ByVal strValue As String, ByRef strError As String) As Boolean

            If Trim(strValue).Length = 0 Or strValue = "00000" Then
                strError = GetTextLanguage("Please include the zip code.", "Favor de incluir el codigo postal.")
                Return False
            Else
                Return True
            End If


        End Function

        ''' <summary>
        ''' IsNumeric judges the whole string first, and IsNumeric("") is False, so empty text fails
        ''' there. The value must then be exactly 5 characters: "00501" passes and "005012" fails.
        ''' </summary>
        Public Function ValidZipCode(ByVal strValue As String) As Boolean
            If IsNumeric(strValue) = False Then
                Return False
            ElseIf strValue.Length <> 5 Then
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Passes any text that is not blank after trimming.
        ''' </summary>
        Public Function ValidZipCode4806C(ByVal strValue As String) As Boolean
            If Trim(strValue).Length = 0 Then
                Return False
            Else
                Return True
            End If
        End Function

        ' Zip Code Extension 
        Public Function ValidZipCodeExt(ByVal strValue As String, ByRef strError As String) As Boolean
            ' An empty extension passes. One to three characters fail. Four or more pass with no
            ' upper limit and no digit check, so "12345" and "ABCD" both pass.
            If strValue.Length > 0 And strValue.Length < 4 Then
                strError = GetTextLanguage("Please include a minimum of 4 digits for the zip code extension.", "Favor de incluir como mínimo 4 digitos en ls extensión del codigo postal.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' An empty extension passes. Otherwise the value must be exactly 4 characters that
        ''' IsNumeric accepts as a whole: "0123" passes, "123" fails the first test and "12A4" fails
        ''' the second.
        ''' </summary>
        Public Function ValidZipCodeExt(ByVal strValue As String) As Boolean
            If strValue.Length > 0 And strValue.Length <> 4 Then
                Return False
            ElseIf strValue.Length = 4 And Not IsNumeric(strValue) Then
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidZipCodeExt4806C(ByVal strValue As String) As Boolean
            ' And binds tighter than Or, so the test reads (non-empty And length not 4) Or
            ' (non-empty And not numeric). That yields the same results as
            ' ValidZipCodeExt(String).
            If strValue.Length > 0 And strValue.Length <> 4 Or strValue.Length > 0 And IsNumeric(strValue) = False Then
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Runs stages in order: non-empty, exactly 9 characters, ValidSocialSecurity accepts,
        ''' then, only when dt is given, LookIfExists finds no match in FieldName. The first failing
        ''' stage sets strError and stops, so the duplicate lookup never runs on input that failed
        ''' an earlier stage. Without dt, anything passing the first three stages returns True.
        ''' </summary>
        Public Function ValidSocialSecurityNo(ByVal strValue As String, ByRef strError As String, Optional ByVal dt As System.Data.DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the social security number.", "Favor de incluir el número de seguro social.")
                Return False
            ElseIf strValue.Length <> 9 Then
                strError = GetTextLanguage("Please enter a 9 digit social security number.", "Favor de entrar 9 digitos en el numero de seguro social.")
                Return False
            ElseIf ValidSocialSecurity(strValue) = False Then
                strError = GetTextLanguage("Invalid social security number.", "Este numero de seguro social no es valido.")
                Return False
            ElseIf Not dt Is Nothing Then
                If LookIfExists(strValue, FieldName, dt) = True Then
                    strError = GetTextLanguage("This social security already exists.", "Este numero de seguro social ya existe.")
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Same stages and texts as ValidSocialSecurityNo but a separate body, so an edit to one
        ''' does not reach the other.
        ''' </summary>
        Public Function ValidSocialSecurityNoW2c(ByVal strValue As String, ByRef strError As String, Optional ByVal dt As System.Data.DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the social security number.", "Favor de incluir el numero de seguro social.")
                Return False
            ElseIf strValue.Length <> 9 Then
                strError = GetTextLanguage("Please enter a 9 digit social security number.", "Favor de entrar 9 digitos en el numero de seguro social.")
                Return False
            ElseIf ValidSocialSecurity(strValue) = False Then
                strError = GetTextLanguage("Invalid social security number.", "Este numero de seguro social no es valido.")
                Return False
            ElseIf Not dt Is Nothing Then
                If LookIfExists(strValue, FieldName, dt) = True Then
                    strError = GetTextLanguage("This social security already exists.", "Este numero de seguro social ya existe.")
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' IsNumeric runs first, and IsNumeric("") is False, so empty text fails there before the
        ''' length test. A 9-character value must also be numeric as a whole, which the strError
        ''' overload does not test itself. The ValidSocialSecurity stage and the optional duplicate
        ''' stage follow.
        ''' </summary>
        Public Function ValidSocialSecurityNo(ByVal strValue As String, Optional ByVal dt As System.Data.DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean

            If IsNumeric(strValue) = False Then
                Return False

            ElseIf strValue.Length = 0 Then
                Return False

            ElseIf strValue.Length <> 9 Then
                Return False

            ElseIf ValidSocialSecurity(strValue) = False Then
                Return False

            ElseIf Not dt Is Nothing Then
                If LookIfExists(strValue, FieldName, dt) = True Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Accepts 4 to 13 characters after trimming and rejects the exact string of thirteen
        ''' zeros. ValidSocialSecurity and the optional duplicate lookup come next. A duplicate
        ''' returns False at once. Otherwise control falls through to the repeated-character scan,
        ''' which decides the result.
        ''' </summary>
        Public Function ValidSocialSecurityNo4806C(ByVal strValue As String, ByRef strError As String, Optional ByVal dt As System.Data.DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean
            If Trim(strValue).Length = 0 Or Trim(strValue).Length < 4 Or strValue = "0000000000000" Then
                strError = GetTextLanguage("Please include a valid social security number.", "Favor de incluir un numero de seguro social válido.")
                Return False
            ElseIf Trim(strValue).Length > 13 Then
                strError = GetTextLanguage("Please enter a 13 digit social security number.", "Favor de entrar 13 digitos en el numero de seguro social.")
                Return False
            ElseIf ValidSocialSecurity(strValue) = False Then
                strError = GetTextLanguage("Invalid social security number.", "Este numero de seguro social no es valido.")
                Return False
            ElseIf Not dt Is Nothing Then
                If LookIfExists(strValue, FieldName, dt) = True Then
                    strError = GetTextLanguage("This social security already exists.", "Este numero de seguro social ya existe.")
                    Return False
                End If
            End If

            ' SameNumber ends True only when some character differs from the one before it. Trace
            ' "1111": at x=2 and 3 the characters match and the loop continues; at x=4 they match
            ' and x equals the length, so SameNumber becomes False and the value is rejected. For
            ' "1112", x=4 finds '2' unlike '1', so SameNumber becomes True and the value is
            ' accepted.
            Dim C2, C1 As Char
            Dim SameNumber As Boolean
            Dim x As Short = 2
            C1 = Mid(strValue, 1, 1)
            Do While x <= Len(strValue) Or SameNumber = True
                C2 = Mid(strValue, x, 1)
                If C2 <> C1 Then
                    SameNumber = True
                    Exit Do
                ElseIf x = Len(strValue) Then
                    SameNumber = False
                    Exit Do
                End If
                C1 = C2
                x = x + 1
            Loop
            If SameNumber = False Then
                strError = GetTextLanguage("Invalid social security number.", "Este numero de seguro social no es valido.")
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' Has no 4-character minimum and no thirteen-zero test, but the same scan runs. For a
        ''' one-character value, x starts at 2, beyond the length, so the loop body never runs,
        ''' SameNumber keeps its default False, and the value fails.
        ''' </summary>
        Public Function ValidSocialSecurityNo4806C(ByVal strValue As String, Optional ByVal dt As System.Data.DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean
            If Trim(strValue).Length = 0 Then
                Return False
            ElseIf Trim(strValue).Length > 13 Then
                Return False
            ElseIf ValidSocialSecurity(strValue) = False Then
                Return False
            ElseIf Not dt Is Nothing Then
                If LookIfExists(strValue, FieldName, dt) = True Then
                    Return False
                End If
            End If

            Dim C2, C1 As Char
            Dim SameNumber As Boolean
            Dim x As Short = 2
            C1 = Mid(strValue, 1, 1)
            Do While x <= Len(strValue) Or SameNumber = True
                C2 = Mid(strValue, x, 1)
                If C2 <> C1 Then
                    SameNumber = True
                    Exit Do
                ElseIf x = Len(strValue) Then
                    SameNumber = False
                    Exit Do
                End If
                C1 = C2
                x = x + 1
            Loop

            ' True means the scan found at least two different characters. A value made of one
            ' repeated character, such as thirteen zeros, returns False.
            Return SameNumber

        End Function

        ''' <summary>
        ''' The date and the cost must be both present or both absent. Non-date text with cost 0
        ''' passes, and a valid date with cost above 0 passes. Every other combination fails,
        ''' including a date with cost 0, a cost with no date, and a negative cost with no date.
        ''' </summary>
        Public Function ValidPensionDate(ByVal strValue As String, ByVal CostPension As Decimal) As Boolean

            If IsDate(strValue) = False And CostPension = 0 Then
                Return True
            ElseIf IsDate(strValue) = True And CostPension > 0 Then
                Return True
            Else
                Return False
            End If
        End Function


        ''' <summary>
        ''' After trimming, the value must be exactly 10 characters; the Length = 0 test is already
        ''' covered by Length &lt;&gt; 10. No digit check runs here, so any 10 characters pass. Trim
        ''' changes only the local ByVal copy.
        ''' </summary>
        Public Function ValidTelephoneNumber(ByVal strValue As String, ByRef strError As String) As Boolean
            strValue = Trim(strValue)
            If strValue.Length = 0 Or strValue.Length <> 10 Then
                strError = GetTextLanguage("Please fill out the Phone Number. Remember to include the Area Code.", "Favor de llenar el Numero de Teléfono. Recuerde incluir el codigo de area.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' With PreparerCode "A" the number must be exactly 5 characters. For other codes an empty
        ''' number passes and a non-empty one must be exactly 5. Only length counts. Example: code
        ''' "A" with "" fails with the first text, code "B" with "" passes, and "1234" fails under
        ''' either code.
        ''' </summary>
        Public Function ValidSpecialistNumber(ByVal strValue As String, ByRef strerror As String, ByVal PreparerCode As String) As Boolean
            If PreparerCode = "A" And (strValue.Length = 0 Or strValue.Length <> 5) Then
                strerror = GetTextLanguage("If you selected ACCOUNTING FIRM you must include the Specialist number.", "Si escogió CONTABLE debe incluir el Número de Especialista.")
                Return False
            ElseIf strValue.Length > 0 And strValue.Length <> 5 Then
                strerror = GetTextLanguage("The Specialist Number must have 5 digits.", "El numero del Especialista debe tener 5 digitos.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Passes any non-empty text; an empty string means no list item was picked.
        ''' </summary>
        Public Function ValidEmployerCode(ByVal strValue As String, ByRef strerror As String) As Boolean
            If strValue.Length = 0 Then
                strerror = GetTextLanguage("Please select an Employer Type from the list.", "Favor de seleccionar un Tipo de Patrono de la lista.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' CDbl converts the text, so "0" and "0.00" fail while any non-zero number passes. Text
        ''' that CDbl cannot convert, including an empty string, raises InvalidCastException rather
        ''' than returning False.
        ''' </summary>
        Public Function DistributionCode(ByVal strValue As String, ByRef strerror As String) As Boolean
            If CDbl(strValue) = 0 Then
                strerror = GetTextLanguage("Please select an Distribution Code from the list.", "Favor de seleccionar un Codigo de Distribucion de la lista.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Same rule as DistributionCode: a zero value fails, and text CDbl cannot convert raises
        ''' an exception.
        ''' </summary>
        Public Function FormDistribution(ByVal strValue As String, ByRef strerror As String) As Boolean
            If CDbl(strValue) = 0 Then
                strerror = GetTextLanguage("Please select a Distribution Form from the list.", "Favor de seleccionar una Forma de Distribucion de la lista.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Same zero test and conversion behaviour as DistributionCode, with its own text.
        ''' </summary>
        Public Function TypeOfPlan(ByVal strValue As String, ByRef strerror As String) As Boolean
            If CDbl(strValue) = 0 Then
                strerror = GetTextLanguage("Please select a Type of Plan or Annuity from the list.", "Favor de seleccionar un Tipo de Plan o Anualidad de la lista.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Passes any non-empty text.
        ''' </summary>
        Public Function ValidPreparerCode(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please select an Preparer Type from the list.", "Favor de seleccionar un Tipo de Preparador de la lista.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' True only when the two strings are equal under the = operator. Nothing is trimmed, so "A
        ''' " and "A" differ.
        ''' </summary>
        Public Function ValidF480FormType(ByVal ImportedFormType As String, ByVal SelectedFormType As String) As Boolean

            If ImportedFormType = SelectedFormType Then
                Return True
            Else
                Return False
            End If


        End Function

        ''' <summary>
        ''' Passes text that is not blank after trimming; Nothing is treated as blank.
        ''' </summary>
        Public Function ValidContactPerson(ByVal strValue As String, ByRef strError As String) As Boolean
            If Trim(strValue).Length = 0 Then
                strError = GetTextLanguage("Please include the Contact Person.", "Favor de incluir el Nombre de la Persona Contacto.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' An empty PIN passes. Otherwise exactly 8 characters are required, and length is the only
        ''' rule applied.
        ''' </summary>
        Public Function ValidPINSocSec(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length > 0 And strValue.Length <> 8 Then
                strError = GetTextLanguage("The social security PIN must have 8 alphanumeric characters.", "El PIN del seguro social debe de tener 8 caracteres alfanuméricos.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Needs at least 4 characters after trimming, so "  ok  " fails and "Name" passes.
        ''' </summary>
        Public Function ValidReason(ByVal strValue As String, ByRef strError As String) As Boolean
            If Trim(strValue).Length < 4 Then
                strError = GetTextLanguage("Please include a valid Reason for the change.", "Favor de incluir una razon valida para el cambio.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Numeric text is converted with CInt, which rounds, and must then fall in 1 to 3.
        ''' Example: "2" passes, "3.4" rounds to 3 and passes, "0.4" rounds to 0 and fails, and "X"
        ''' fails IsNumeric before CInt runs.
        ''' </summary>
        Public Function ValidGroupBox7C(ByVal OptionSelected As String) As Boolean
            If IsNumeric(OptionSelected) Then
                If CInt(OptionSelected) > 0 And CInt(OptionSelected) <= 3 Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Accepts only the exact strings "A" through "J". Anything else, including an empty string
        ''' or two letters, fails.
        ''' </summary>
        Public Function ValidDistribCode(ByVal strValue As String) As Boolean
            Select Case strValue
                Case "A" : Return True
                Case "B" : Return True
                Case "C" : Return True
                Case "D" : Return True
                Case "E" : Return True
                Case "F" : Return True
                Case "G" : Return True
                Case "H" : Return True
                Case "I" : Return True
                Case "J" : Return True
                Case Else : Return False
            End Select
        End Function
    End Class

    ''' <summary>
    ''' Both constructors set the same three caps: MaxCODA 10000 for CODA plan contributions,
    ''' MaxSocSecTaxWith 6621.6 for social security tax withheld, and MaxCurrentYear 106800 for
    ''' social security wages, tips and their sum. No method changes them.
    ''' </summary>
    Public Class W2WagesInfo
        Private MaxCODA, MaxSocSecTaxWith, MaxCurrentYear As Decimal
        ''' <summary>
        ''' Gates the message boxes in this class. With False, checks run silently and the caller
        ''' must rely on the return value. ValidTaxWithheld and ValidSocSecTaxWithheld accept values
        ''' when it is False that they would question or reject when it is True.
        ''' </summary>
        Private DisplayMessage As Boolean
        ''' <summary>
        ''' Lets a caller, such as one checking many records, turn messages off. The parameterless
        ''' constructor below turns them on.
        ''' </summary>
        Public Sub New(ByVal DisplayErrorMeassage As Boolean)
            MaxCODA = 10000
            MaxSocSecTaxWith = 6621.6
            MaxCurrentYear = 106800
            DisplayMessage = DisplayErrorMeassage
        End Sub
        Public Sub New()
            MaxCODA = 10000
            MaxSocSecTaxWith = 6621.6
            MaxCurrentYear = 106800
            DisplayMessage = True
        End Sub

        ''' <summary>
        ''' Zero or negative wages fail. TotalWages is ByVal, so unlike most checks here nothing is
        ''' reset.
        ''' </summary>
        Public Function ValidTotalWages(ByVal TotalWages As Decimal) As Boolean
            If TotalWages <= 0 Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("Please include the wages information.", "Favor de incluir la información del sueldo."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If

                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Zero tax with messages on and TaxWithAnswer False asks the user. Yes sets TaxWithAnswer
        ''' to True and returns False. No skips the inner Return and reaches End Function, which
        ''' returns the Boolean default False and leaves the flag unchanged. Once the flag is True,
        ''' or with messages off, zero tax returns True.
        ''' </summary>
        Public Function ValidTaxWithheld(ByRef TaxWithheld As Decimal, ByVal TotalWages As Decimal, ByRef TaxWithAnswer As Boolean) As Boolean
            If TaxWithheld = 0 Then
                If DisplayMessage And TaxWithAnswer = False Then
                    If MsgBox(GetTextLanguage("Are you sure you DON'T want to include the Income Tax Withheld?", "Esta seguro que NO desea añadir la Contribucion Retenida?"), MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                        TaxWithAnswer = True
                        Return False
                    End If
                Else
                    Return True
                End If
            ElseIf TaxWithheld >= TotalWages Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("Your Income Tax Withheld can not be greater or equal than Total Wages, Commissions, Allowances and Tips!", "La Contribucion Retenida no puede ser mayor o igual que el Total de Sueldos, Comisiones, Concesiones y Propinas!"), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                TaxWithheld = 0
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Reimbursed expenses equal to or above wages fail and are reset to 0. With wages 1000, an
        ''' amount of 1000 fails and 999.99 passes.
        ''' </summary>
        Public Function ValidReimbursedExpenses(ByRef ReimbursedExpenses As Decimal, ByVal TotalWages As Decimal) As Boolean
            If ReimbursedExpenses >= TotalWages Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("Your Reimbursed Expenses can not be greater or equal than Total Wages, Commissions, Allowances and Tips!", "Los Gastos Reembolsados no puede ser mayor o igual que el Total de Sueldos, Comisiones, Concesiones y Propinas!"), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                ReimbursedExpenses = 0
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Same rule as ValidReimbursedExpenses: an amount at or above wages is reset to 0 and
        ''' fails.
        ''' </summary>
        Public Function ValidSalActNo324(ByRef SalActNo324 As Decimal, ByVal TotalWages As Decimal) As Boolean
            If SalActNo324 >= TotalWages Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("The Salaries under Act No. 324 of 2004 can not be greater or equal than Total Wages, Commissions, Allowances and Tips!", "Los Salarios bajo la Ley Num. 324 de 2004 no puede ser mayor o igual que el Total de Sueldos, Comisiones, Concesiones y Propinas!"), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                SalActNo324 = 0
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Two rules in order. When RetirementFund and ContCODAPlans are both positive, both are
        ''' reset to 0 whatever the wages. Otherwise a RetirementFund at or above wages fails and
        ''' also resets ContCODAPlans, and both changes reach the caller because the parameters are
        ''' ByRef. Example: fund 100 with CODA 50 zeroes both; fund 0 with wages 0 meets the 0 &gt;=
        ''' 0 test and fails.
        ''' </summary>
        Public Function ValidRetirementFund(ByRef RetirementFund As Decimal, ByVal TotalWages As Decimal, ByRef ContCODAPlans As Decimal) As Boolean
            If RetirementFund > 0 And ContCODAPlans > 0 Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("If you include an amount on Cont CODA Plans you can NOT have Retirement Fund.", "Si usted entró cantidad en Aportaciones a Planes Cualific. NO puede incluir Fondo de Retiro."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                RetirementFund = 0
                ContCODAPlans = 0
                Return False
            ElseIf RetirementFund >= TotalWages Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("Your Retirement Fund can not be greater or equal than Total Wages, Commissions, Allowances and Tips!", "El Fondo de Retiro no puede ser mayor o igual que el Total de Sueldos, Comisiones, Concesiones y Propinas!"), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                RetirementFund = 0
                ContCODAPlans = 0
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Wages above MaxCurrentYear are reset to 0. Positive social security wages with zero
        ''' total wages fail with the wages message, but the amount is kept. Example: 106800 passes
        ''' and 106800.01 is zeroed.
        ''' </summary>
        Public Function ValidSocSecWages(ByRef SocSecWages As Decimal, ByVal TotalWages As Decimal) As Boolean
            If SocSecWages > MaxCurrentYear Then
                If DisplayMessage Then
                    MsgBox(String.Format(GetTextLanguage("The amount in Social Security Wages is higher than the {0:C} allowed. ", "La cantidad en Total Sueldos Seguro Social es  mayor de los {0:C} permitidos."), MaxCurrentYear), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                SocSecWages = 0
                Return False
            ElseIf TotalWages = 0 And SocSecWages > 0 Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("Please include the wages information.", "Favor de incluir la información del sueldo."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' An amount above MaxSocSecTaxWith is rejected and zeroed only when messages are on and
        ''' SocSecTaxWithAnswer is False. Otherwise an over-cap amount returns True unchanged. This
        ''' method never sets SocSecTaxWithAnswer. Example: 6621.61 is zeroed with messages on and
        ''' accepted with them off.
        ''' </summary>
        Public Function ValidSocSecTaxWithheld(ByRef SocSecTaxWithheld As Decimal, ByVal TotalWages As Decimal, ByRef SocSecTaxWithAnswer As Boolean) As Boolean
            If SocSecTaxWithheld > MaxSocSecTaxWith Then
                If DisplayMessage And SocSecTaxWithAnswer = False Then
                    MsgBox(String.Format(GetTextLanguage("The amount in Social Security Tax Withheld is higher than the {0:C} allowed. ", "La cantidad en Seguro Social Retenido es  mayor de los {0:C} permitidos."), MaxSocSecTaxWith), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                    SocSecTaxWithheld = 0
                    Return False
                Else
                    Return True
                End If
            ElseIf TotalWages = 0 And SocSecTaxWithheld > 0 Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("Please include the wages information.", "Favor de incluir la información del sueldo."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Mirrors ValidRetirementFund from the CODA side: when both amounts are positive,
        ''' ContCODAPlans is reset and the check fails. Next, an amount above MaxCODA or at or above
        ''' wages fails and is zeroed, except when both it and wages are 0. Example: wages 8000 with
        ''' CODA 8000 fails; wages 20000 with CODA 10000 passes and 10000.01 fails.
        ''' </summary>
        Public Function ValidContCODAPlans(ByRef ContCODAPlans As Decimal, ByVal RetirementFund As Decimal, ByVal TotalWages As Decimal) As Boolean
            If RetirementFund > 0 And ContCODAPlans > 0 Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("If you include an amount on Retirement Fund you can NOT have Contributions to CODA PLANS.", "Si usted entro cantidad en Fondo de Retiro NO puede incluir Aportaciones a Planes Cualific."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                ContCODAPlans = 0
                RetirementFund = 0
                Return False

            ElseIf ContCODAPlans > MaxCODA Or ContCODAPlans >= TotalWages Then
                If ContCODAPlans = 0 And TotalWages = 0 Then 'changed for not displaying a message when the values are equal to 0
                    Return True
                Else
                    If DisplayMessage Then
                        MsgBox(String.Format(GetTextLanguage("The amount in Contributions to CODA PLANS can not be equal or higher than Total Wages, or higher than $10,000. ", "La cantidad en Aportaciones a Planes Cualific. no puede ser  mayor o igual que el Total de Sueldo, o mayor de $10,000."), MaxCODA), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
                    End If
                    ContCODAPlans = 0
                    Return False
                End If
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Tips above MaxCurrentYear are reset to 0 and fail. No wages test is made here.
        ''' </summary>
        Public Function ValidSocSecTips(ByRef SocSecTips As Decimal) As Boolean
            If SocSecTips > MaxCurrentYear Then
                If DisplayMessage Then
                    MsgBox(String.Format(GetTextLanguage("The amount in Social Security Tips is higher than the {0:C} allowed. ", "La cantidad en Propinas Seguro Social es  mayor de los {0:C} permitidos."), MaxCurrentYear), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                SocSecTips = 0
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Medicare wages and tips must be at least the sum of social security wages and tips.
        ''' Example: 50000 + 2000 = 52000, so 51000 is reset to 0 and fails while 52000 passes. The
        ''' sum appears in the message through {0:C}.
        ''' </summary>
        Public Function ValidMedWagesTips(ByRef MedWagesTips As Decimal, ByVal SocSecWages As Decimal, ByVal SocSecTips As Decimal) As Boolean
            Dim a As Decimal = SocSecWages + SocSecTips
            If MedWagesTips < a Then
                If DisplayMessage Then
                    MsgBox(String.Format(GetTextLanguage("The amount in Medicare Wages and Tips must be equal or greater than to the sum of the amount in Social Security Wages and the amount in Social Security Tips ({0:C}). ", "La cantidad en el Total Sueldos y Pro Medicare tiene que ser igual o mayor que la suma del Total Sueldos Seguro Social y de Propinas Seguro Social ({0:C})."), a), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                MedWagesTips = 0
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Checks the combined total against the single cap and resets both inputs when it is
        ''' exceeded. Example: 100000 + 7000 = 107000, which is above 106800, so both become 0;
        ''' 100000 + 6800 passes.
        ''' </summary>
        Public Function ValidMaxCurrentYear(ByRef SocSecWages As Decimal, ByRef SocSecTips As Decimal) As Boolean
            Dim a As Decimal = SocSecWages + SocSecTips
            If a > MaxCurrentYear Then
                If DisplayMessage Then
                    MsgBox(String.Format(GetTextLanguage("The sum of Social Security Wages and Social Security Tips must not exceed the {0:C} allowed.", "La suma del Total Sueldos Seguro Social y de Propinas Seguro Social no puede ser mayor que los {0:C} permitidos."), MaxCurrentYear), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                SocSecWages = 0
                SocSecTips = 0
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Zero counts as valid; only amounts below zero fail. An empty argument list passes
        ''' because the counter stays at 0.
        ''' </summary>
        Public Function ValidPositiveAmounts(ByVal ParamArray Amounts() As Decimal) As Boolean
            Dim NegativeCounter As Integer = 0
            For Each Amount As Decimal In Amounts
                If Amount < 0 Then
                    NegativeCounter += 1
                End If
            Next

            If NegativeCounter = 0 Then
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Uses a strict greater-than, so reimbursed equal to wages passes here although
        ''' ValidReimbursedExpenses rejects it. Example: wages 1000 with 1000 passes and 1000.01 is
        ''' reset to 0.
        ''' </summary>
        Public Function ValidReinbursement(ByRef Reimbursed As Decimal, ByVal TotalWages As Decimal, ByRef TaxWithAnswer As Boolean) As Boolean
            If Reimbursed > TotalWages Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("The Reimbursed expenses can not be greater than Total Wages!", "Los Gastos Reembolsados no pueden ser mayor que el Total del Salario."), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Reimbursed = 0
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidLines13to15(ByRef Total13to15 As Decimal, ByVal TotalWages As Decimal) As Boolean
            If Total13to15 = 0 And TotalWages = 0 Then 'changed for not displaying a message when the values are equal to 0
                Return True
            Else
                ' Any other pair fails when the total is at or above wages and the total is reset
                ' to 0. Example: wages 1000 with a total of 1000 fails and 999.99 passes.
                If Total13to15 >= TotalWages Then
                    If DisplayMessage Then
                        MsgBox(GetTextLanguage("The sum of lines 13, 14 and 15 can not be greater or equal than Total Wages!", "La suma de las lineas 13, 14 y 15 no pueden ser mayor o igual que el Total del Salario."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                    End If
                    Total13to15 = 0
                    Return False
                Else
                    Return True
                End If
            End If
        End Function

        ''' <summary>
        ''' A date with a cost of zero or less fails, and the cost is left unchanged. Without a
        ''' valid date, any cost passes. ValidPensionDate also rejects a cost with no date.
        ''' </summary>
        Public Function ValidCostPensionAnuity(ByRef CostPension As Decimal, ByVal PensionDate As String) As Boolean

            If CostPension <= 0 And IsDate(PensionDate) Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("If you filed the Pension Date you must enter an Amount in Cost Pension or Anuity", "Si usted entro la Fecha de Pension, debe incluir una cantidad en Costo de Pension o Anualidad."), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If

        End Function

    End Class

    ''' <summary>
    ''' Holds only the DisplayMessage flag; the rate checks are stateless. Most rate checks multiply
    ''' the paid amount by a Double rate, round to 2 places and compare. Some skip rounding, noted
    ''' at each. Many checks have an overload without strError that applies a different rule, also
    ''' noted at each.
    ''' </summary>
    Public Class F480WagesInfo
        Private DisplayMessage As Boolean
        Public Sub New(ByVal DisplayErrorMeassage As Boolean)
            DisplayMessage = DisplayErrorMeassage
        End Sub
        Public Sub New()
            DisplayMessage = True
        End Sub

        ''' <summary>
        ''' A positive interest or dividend with a blank account follows the same Yes/No pattern as
        ''' W2WagesInfo.ValidTaxWithheld. The first prompt returns False on either answer, and only
        ''' Yes sets BankAnswer. After a Yes, or with messages off, the blank account passes.
        ''' </summary>
        Public Function BankAccount(ByVal InterestAmount As Decimal, ByVal DividendsAmount As Decimal, ByVal BankAccountNum As String, ByRef BankAnswer As Boolean, ByRef strError As String) As Boolean
            If (InterestAmount > 0 And Trim(BankAccountNum) = "") Or (DividendsAmount > 0 And Trim(BankAccountNum) = "") Then
                If DisplayMessage And BankAnswer = False Then
                    If MsgBox(GetTextLanguage("Are you sure you DON'T want to include the Bank Account number for Interest or Dividends?", "Esta seguro que NO desea añadir el Numero de Cuenta Bancaria para Intereses o Dividendos?"), MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                        BankAnswer = True
                        Return False
                    End If
                Else
                    Return True
                End If
            ElseIf ((Trim(BankAccountNum).Length < 4 And InterestAmount > 0) Or (Trim(BankAccountNum).Length < 4 And DividendsAmount > 0)) Or BankAccountInvalid(BankAccountNum) = True Then
                strError = GetTextLanguage("Please include the bank account number (4 or more numbers).", "Favor de incluir el numero de cuenta bancaria (deben ser 4 numeros o mas).")
                Return False

            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' A blank account or one under 4 trimmed characters fails when interest or dividends are
        ''' positive, but only with messages on. With messages off the same input returns True and
        ''' strError is left as passed in.
        ''' </summary>
        Public Function BankAccount4807CNew(ByVal InterestAmount As Decimal, ByVal DividendsAmount As Decimal, ByVal BankAccountNum As String, ByRef strError As String) As Boolean
            If ((InterestAmount > 0 And (Trim(BankAccountNum) = "" Or (Trim(BankAccountNum).Length < 4))) Or (DividendsAmount > 0 And (Trim(BankAccountNum) = "" Or (Trim(BankAccountNum).Length < 4)))) Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("You must include the bank account number (4 or more numbers).", "Favor de incluir el número de cuenta bancaria (deben ser 4 numeros o mas)."), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
                    strError = GetTextLanguage("Please include the bank account number (4 or more numbers).", "Favor de incluir el número de cuenta bancaria (deben ser 4 numeros o mas).")
                    Return False
                Else
                    Return True
                End If
            Else
                If (BankAccountNum.Length < 4 And InterestAmount > 0) Or (BankAccountNum.Length < 4 And DividendsAmount > 0) Then
                    strError = GetTextLanguage("Please include the bank account number (4 or more numbers).", "Favor de incluir el número de cuenta bancaria (deben ser 4 numeros o mas).")
                    Return False
                Else
                    Return True
                End If
            End If
        End Function

        ''' <summary>
        ''' Same flow as BankAccount over four amounts: any one of them positive with a blank
        ''' account leads to the prompt, and BankAccountInvalid applies as before.
        ''' </summary>
        Public Function BankAccount6D(ByVal InterestAmount As Decimal, ByVal DividendsAmount As Decimal, ByVal InterestAmount2 As Decimal, ByVal DividendsAmount2 As Decimal, ByVal BankAccountNum As String, ByRef BankAnswer As Boolean, ByRef strError As String) As Boolean
            If (InterestAmount > 0 And Trim(BankAccountNum) = "") Or (DividendsAmount > 0 And Trim(BankAccountNum) = "") Or (InterestAmount2 > 0 And Trim(BankAccountNum) = "") Or (DividendsAmount2 > 0 And Trim(BankAccountNum) = "") Then
                If DisplayMessage And BankAnswer = False Then
                    If MsgBox(GetTextLanguage("Are you sure you DON'T want to include the Bank Account number for Distributions?", "Esta seguro que NO desea añadir el Numero de Cuenta Bancaria para las Distribuciones"), MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                        BankAnswer = True
                        Return False
                    End If
                Else
                    Return True
                End If
            ElseIf (Trim(BankAccountNum).Length < 4 And InterestAmount > 0) Or (Trim(BankAccountNum).Length < 4 And DividendsAmount > 0) Or (Trim(BankAccountNum).Length < 4 And InterestAmount2 > 0) Or (Trim(BankAccountNum).Length < 4 And DividendsAmount2 > 0) Or BankAccountInvalid(BankAccountNum) = True Then
                strError = GetTextLanguage("Please include the bank account number (4 or more numbers).", "Favor de incluir el numero de cuenta bancaria (deben ser 4 numeros o mas).")
                Return False

            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' A missing or short account with a positive amount shows a message when messages are on,
        ''' and returns True either way; strError is never set by this method.
        ''' </summary>
        Public Function BankAccount4806C(ByVal InterestAmount As Decimal, ByVal DividendsAmount As Decimal, ByVal BankAccountNum As String, ByRef strError As String) As Boolean
            If (InterestAmount > 0 And (Trim(BankAccountNum) = "" Or (Trim(BankAccountNum).Length < 4))) Or (DividendsAmount > 0 And (Trim(BankAccountNum) = "" Or (Trim(BankAccountNum).Length < 4))) Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("You must include the bank account number (4 or more numbers) for Interest or Dividend amounts.", "Favor de incluir el número de cuenta bancaria (deben ser 4 numeros o mas) para cantidades en Intereses o Dividendos."), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return True
            Else
                If (Trim(BankAccountNum).Length < 4 And InterestAmount > 0) Or (Trim(BankAccountNum).Length < 4 And DividendsAmount > 0) Then
                    Return False
                Else
                    Return True
                End If
            End If
        End Function

        ''' <summary>
        ''' Checks the opposite case: an account number given while both interest and dividends are
        ''' exactly 0 fails. Example: 0 and 0 with "1234" fails; 0 and 5.00 with "1234" passes. A
        ''' blank account always passes.
        ''' </summary>
        Public Function Interest(ByVal InterestAmount As Decimal, ByVal DividendsAmount As Decimal, ByVal BankAccountNum As String) As Boolean
            If (InterestAmount = 0 And Trim(BankAccountNum) <> "") And (DividendsAmount = 0 And Trim(BankAccountNum) <> "") Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("If you don't have amounts in Interest or Dividends you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Intereses o Dividendos, no puede incluir Numero de Cuenta Bancaria."), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Fails only when an account is given and all four amounts are exactly 0.
        ''' </summary>
        Public Function Interest6D(ByVal InterestAmount As Decimal, ByVal DividendsAmount As Decimal, ByVal InterestAmount2 As Decimal, ByVal DividendsAmount2 As Decimal, ByVal BankAccountNum As String) As Boolean
            If (InterestAmount = 0 And Trim(BankAccountNum) <> "") And (DividendsAmount = 0 And Trim(BankAccountNum) <> "") And (InterestAmount2 = 0 And Trim(BankAccountNum) <> "") And (DividendsAmount2 = 0 And Trim(BankAccountNum) <> "") Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("If you don't have amounts in Distributions you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Distribuciones, no puede incluir Numero de Cuenta Bancaria."), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Matches exact all-zero strings of 4 to 13 characters and of 15 characters. The value is
        ''' not trimmed, so " 0000" does not match, and any length not listed returns False.
        ''' </summary>
        Public Function BankAccountInvalid(ByVal strValue As String) As Boolean
            Select Case strValue
                Case "0000" : Return True
                Case "00000" : Return True
                Case "000000" : Return True
                Case "0000000" : Return True
                Case "00000000" : Return True
                Case "000000000" : Return True
                Case "0000000000" : Return True
                Case "00000000000" : Return True
                Case "000000000000" : Return True
                Case "0000000000000" : Return True
                Case "000000000000000" : Return True
                Case Else : Return False
            End Select
        End Function

        Public Function WithheldMissing(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            ' Fails when a paid amount has no withholding, or when a non-zero withholding is at or
            ' above the paid amount. Example: paid 100 with 0 fails, paid 100 with 100 fails, paid
            ' 100 with 10 passes, paid 0 with 0 passes and paid 0 with 5 fails.
            If (F4806Paid <> 0 And F4806With = 0) Or (F4806With >= F4806Paid And F4806With <> 0 And F4806With <> 0) Then
                strError = GetTextLanguage("Please include the amount withheld for every amount paid and viceversa. The amount withheld must be smaller than the amount paid.", "Favor de incluir la cantidad retenida por cada cantidad pagada y viceversa. La cantidad retenida debe ser menor que la cantidad pagada.")
                Return False
            End If
            Return True
        End Function

        Public Function WithheldMissing_L1L2(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            ' Keeps only the second rule, so paid 100 with 0 withheld passes here.
            If F4806With >= F4806Paid And F4806With <> 0 And F4806With <> 0 Then
                strError = GetTextLanguage("The amount withheld must be smaller than the amount paid.", "La cantidad retenida debe ser menor que la cantidad pagada.")
                Return False
            End If
            Return True
        End Function

        Public Function F4807C_Line9EqualsLine12F(ByVal Line9 As Decimal, ByVal Line12F As Decimal, ByRef strError As String) As Boolean
            ' Compares Decimal values, so 100 and 100.00 count as equal.
            If Line9 <> Line12F Then
                strError = GetTextLanguage("The amount of Line 9 must be the same of Line 12F.", "La cantidad de la Linea 9 debe ser igual a la Linea 12F.")
                Return False
            End If
            Return True
        End Function
        Public Function F4807C_Line9EqualsLine12F(ByVal Line9 As Decimal, ByVal Line12F As Decimal) As Boolean
            If Line9 <> Line12F Then
                Return False
            End If
            Return True
        End Function

        Public Function F4807C_ValidAmountLine4(ByVal Line4 As Decimal, ByVal Line12 As Decimal, ByRef strError As String) As Boolean
            If Line4 > 0 Then
                ' Line12 * 0.2 is a Decimal times a Double, giving a Double that is rounded to
                ' cents before the compare. Example: Line12 1000 accepts 200.00 up to 999.99. A
                ' Line4 of 0 or less skips the test and passes.
                If Line4 >= Math.Round(CDbl(Line12 * 0.2), 2) And Line4 < Line12 Then
                    Return True
                Else
                    strError = GetTextLanguage("The amount of Line 4 must be at least 20% of Line 12. Not greater or equal to the Line 12.", "La cantidad de la Linea 4 debe ser al menos 20% de la Linea 12. No debe ser igual o mayor a la Linea 12.")
                    Return False
                End If
            End If
            Return True
        End Function
        Public Function F4807C_ValidAmountLine4(ByVal Line4 As Decimal, ByVal Line12 As Decimal) As Boolean
            If Line4 > 0 Then
                ' Keeps only the lower bound, so with Line12 1000 a Line4 of 1500 passes here
                ' while the strError overload rejects it.
                If Line4 >= Math.Round(CDbl(Line12 * 0.2), 2) Then
                    Return True
                Else
                    Return False
                End If
            End If
            Return True
        End Function


        Public Function F4807C_ValidAmountLine5(ByVal Line5 As Decimal, ByVal Line11 As Decimal, ByRef strError As String) As Boolean
            ' Once Line5 is positive it must equal 12.5% of Line11 exactly; with Line11 1000 only
            ' 125.00 passes.
            If Line5 > 0 Then
                ' Compares against 12.5% rounded to cents, like the overload below. Worked: Line11
                ' 1000.10 gives 125.0125, which rounds to 125.01.
                If Line5 <> Math.Round(CDbl(Line11 * 0.125), 2) Then
                    strError = GetTextLanguage("The amount of Line 5 must be at least 12.5% and no greater than Line 11.", "La cantidad de la Linea 5 debe ser al menos 12.5% de la Linea 11 y no mayor que esta.")
                    Return False
                Else
                    Return True
                End If
            End If
            Return True
        End Function
        Public Function F4807C_ValidAmountLine5(ByVal Line5 As Decimal, ByVal Line11 As Decimal) As Boolean
            If Line5 > 0 Then
                ' Same exact-match rule as the strError overload.
                If Line5 <> Math.Round(CDbl(Line11 * 0.125), 2) Then
                    Return False
                Else
                    Return True
                End If
            End If
            Return True
        End Function


        Public Function F4807C_ValidAmountLine6(ByVal Line6 As Decimal, ByVal Line12 As Decimal, ByRef strError As String) As Boolean
            If Line6 > 0 Then
                ' Accepts any value from 10% to 20% of Line12, inclusive, that is below Line12.
                ' With Line12 1000, anything from 100.00 to 200.00 passes.
                If Line6 >= Math.Round(CDbl(Line12 * 0.1), 2) And Line6 <= Math.Round(CDbl(Line12 * 0.2), 2) And Line6 < Line12 Then
                    Return True
                Else
                    strError = GetTextLanguage("The amount of Line 6 must be 10% or 20% of Line 12. Not greater or equal to the Line 12.", "La cantidad de la Linea 6 debe ser el 10% o el 20% de la Linea 12. No debe ser igual o mayor a la Linea 12.")
                    Return False
                End If
            End If
            Return True
        End Function
        Public Function F4807C_ValidAmountLine6(ByVal Line6 As Decimal, ByVal Line12 As Decimal) As Boolean
            If Line6 > 0 Then
                ' Stricter than the strError overload: only the exact 10% or 20% values pass, so
                ' with Line12 1000, 150 fails here and passes there.
                If Line6 = Math.Round(CDbl(Line12 * 0.1), 2) Or Line6 = Math.Round(CDbl(Line12 * 0.2), 2) Then
                    Return True
                Else
                    Return False
                End If
            End If
            Return True
        End Function

        Public Function F4807C_ValidAmountLine9(ByVal Line9 As Decimal, ByVal Line12 As Decimal, ByRef strError As String) As Boolean
            If Line9 > 0 Then
                ' Needs an exact match with 20% or 29% of Line12 rounded to cents. With Line12
                ' 1000 only 200.00 and 290.00 pass, and 250 fails.
                If Line9 = Math.Round(CDbl(Line12 * 0.2), 2) Or Line9 = Math.Round(CDbl(Line12 * 0.29), 2) Then
                    Return True
                Else
                    strError = GetTextLanguage("The amount of Line 9 must be 20% or 29% of Line 12. Not greater or equal to the Line 12.", "La cantidad de la Linea 9 debe ser el 20% o el 29% de la Line 12. No debe ser igual o mayor a la Linea 12.")
                    Return False
                End If
            End If
            Return True
        End Function
        Public Function F4807C_ValidAmountLine9(ByVal Line9 As Decimal, ByVal Line12 As Decimal) As Boolean
            If Line9 > 0 Then
                ' Same exact-match rule as the strError overload.
                If Line9 = Math.Round(CDbl(Line12 * 0.2), 2) Or Line9 = Math.Round(CDbl(Line12 * 0.29), 2) Then
                    Return True
                Else
                    Return False
                End If
            End If
            Return True
        End Function

        Public Function F4807C_ValidAmountLine7(ByVal Line7 As Decimal, ByVal Line12 As Decimal, ByRef strError As String) As Boolean
            If Line7 > 0 Then
                ' Needs at least 10% of Line12 and less than Line12. With Line12 1000, values from
                ' 100.00 to 999.99 pass.
                If Line7 >= Math.Round(CDbl(Line12 * 0.1), 2) And Line7 < Line12 Then
                    Return True
                Else
                    strError = GetTextLanguage("The amount of Line 7 must be at least 10% of Line 12. Not greater or equal to the Line 12.", "La cantidad de la Linea 7 debe ser al menos 10% de la Linea 12. Not greater or equal to the Line 12.")
                    Return False
                End If
            End If
            Return True
        End Function

        Public Function F4807C_ValidAmountLine4to8(ByVal Line4 As Decimal, ByVal Line5 As Decimal, ByVal Line6 As Decimal, ByVal Line7 As Decimal, ByVal Line8 As Decimal, ByRef strError As String) As Boolean
            ' Counts the lines holding a positive amount; more than one fails. Example: Line4 50
            ' and Line7 30 give a count of 2. The message box here ignores DisplayMessage, and
            ' strError is not set.
            Dim x As Short = 0
            If Line4 > 0 Then
                x = x + 1
            End If
            If Line5 > 0 Then
                x = x + 1
            End If
            If Line6 > 0 Then
                x = x + 1
            End If
            If Line7 > 0 Then
                x = x + 1
            End If
            If Line8 > 0 Then
                x = x + 1
            End If
            If x > 1 Then
                MsgBox(GetTextLanguage("You can't enter 2 or more Withheld amounts.", "Usted no puede entrar 2 o mas cantidades retenidas."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
                Return False
            Else
                Return True
            End If
        End Function
        Public Function F4807C_ValidAmountLine4to8(ByVal Line4 As Decimal, ByVal Line5 As Decimal, ByVal Line6 As Decimal, ByVal Line7 As Decimal, ByVal Line8 As Decimal) As Boolean
            ' Same count as the strError overload, with no message.
            Dim x As Short = 0
            If Line4 > 0 Then
                x = x + 1
            End If
            If Line5 > 0 Then
                x = x + 1
            End If
            If Line6 > 0 Then
                x = x + 1
            End If
            If Line7 > 0 Then
                x = x + 1
            End If
            If Line8 > 0 Then
                x = x + 1
            End If
            If x > 1 Then
                Return False
            Else
                Return True
            End If
        End Function

        Public Function F4807C_ValidAmountLine12(ByVal Line4 As Decimal, ByVal Line5 As Decimal, ByVal Line6 As Decimal, ByVal Line7 As Decimal, ByVal Line8 As Decimal, ByVal Line12 As Decimal, ByRef strError As String) As Boolean
            If Line12 = 0 And (Line4 > 0 Or Line5 > 0 Or Line6 > 0 Or Line7 > 0 Or Line8 > 0) Then
                strError = GetTextLanguage("Please verify that you have Taxable Amount. If you have Taxable Amount you must include a Tax Withheld amount.", "Favor de verificar que tenga Cantidad Tributable. Si usted tiene cantidad tributable debe incluir una Cantidad Retenida.")
                Return False
            ElseIf Line12 > 0 And (Line4 + Line5 + Line6 + Line7 + Line8) = 0 Then
                strError = GetTextLanguage("If you have Taxable Amount you must include a Tax Withheld amount.", "Si usted tiene cantidad tributable debe incluir una Cantidad Retenida.")
                Return False
            Else
                Return True
            End If
        End Function
        Public Function F4807C_ValidAmountLine12(ByVal Line4 As Decimal, ByVal Line5 As Decimal, ByVal Line6 As Decimal, ByVal Line7 As Decimal, ByVal Line8 As Decimal, ByVal Line12 As Decimal) As Boolean
            ' Applies only the first case, so Line12 1000 with no withheld amount passes here.
            If Line12 = 0 And (Line4 > 0 Or Line5 > 0 Or Line6 > 0 Or Line7 > 0 Or Line8 > 0) Then
                Return False
            Else
                Return True
            End If
        End Function

        Public Function F4807C_ValidAmountLine7(ByVal Line7 As Decimal, ByVal Line12 As Decimal) As Boolean
            ' Keeps only the 10% lower bound; Line7 at or above Line12 passes here but fails the
            ' strError overload.
            If Line7 > 0 Then
                If Line7 >= Math.Round(CDbl(Line12 * 0.1), 2) Then
                    Return True
                Else
                    Return False
                End If
            End If
            Return True
        End Function

        Public Function WithheldMissing(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            ' Same two rules as the strError overload of WithheldMissing, with no text.
            If (F4806Paid <> 0 And F4806With = 0) Or (F4806With >= F4806Paid And F4806With <> 0 And F4806With <> 0) Then
                Return False
            End If
            Return True
        End Function

        Public Function WithheldMissing_L1L2(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            ' Same rule as the strError overload of WithheldMissing_L1L2, with no text.
            If F4806With >= F4806Paid And F4806With <> 0 And F4806With <> 0 Then
                Return False
            End If
            Return True
        End Function

        Public Function ValidAmountsPaid(ByVal ParamArray F4806Paid() As Decimal) As Boolean
            ' Sums all amounts and fails on a zero total. An empty list sums to 0 and fails, and
            ' so do amounts that cancel, such as 100 and -100.
            Dim Val As Decimal
            For Each Amount As Decimal In F4806Paid
                Val = Val + Amount
            Next

            If Val = 0 Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("Total amounts paid can't be zero.", "La suma de cantidades pagadas no puede ser cero."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidPositiveAmounts(ByVal ParamArray Amounts() As Decimal) As Boolean
            ' Same rule as W2WagesInfo.ValidPositiveAmounts: zero passes, negatives fail and an
            ' empty list passes.
            Dim NegativeCounter As Integer = 0
            For Each Amount As Decimal In Amounts
                If Amount < 0 Then
                    NegativeCounter += 1
                End If
            Next

            If NegativeCounter = 0 Then
                Return True
            Else
                Return False
            End If
        End Function

        Public Function ValidLine1or2(ByVal Line1Amount As Decimal, ByVal Line2Amount As Decimal) As Boolean
            If CDbl(Line1Amount) > 1500 Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("The amount paid in Line 1 can't be greater than $1,500.", "La cantidad pagada en las Linea 1 no puede ser mayor de $1,500"), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            ElseIf CDbl(Line2Amount) > 1500 Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("The amount paid in Line 2 can't be greater than $1,500.", "La cantidad pagada en las Linea 2 no puede ser mayor de $1,500"), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If
        End Function

        Public Function LineGreaterThan500(ByVal Line1Amount As Decimal, ByRef strError As String) As Boolean

            ' Fails only for amounts strictly between 0 and 500; 0, 500 and negative amounts pass.
            ' strError is set only when DisplayMessage is True, so with messages off a failure
            ' leaves strError as passed in.
            If Line1Amount > 0 And Line1Amount < 500 Then
                If DisplayMessage = True Then
                    strError = GetTextLanguage("If you have amount on this Line it must be equal or greater than $500.", "Si usted entro cantidad en esta linea, esta debe ser igual o mayor a $500.")
                End If
                Line1Amount = 0
                Return False
            Else
                Return True
            End If

        End Function
        Public Function LineGreaterThan500(ByVal Line1Amount As Decimal) As Boolean

            ' Same range rule as the strError overload, with no text.
            If Line1Amount > 0 And Line1Amount < 500 Then
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidLine8F4806D(ByVal LineAmount As Decimal, ByVal chkChecked As Boolean, ByRef strError As String) As Boolean
            ' The amount and the checkbox must agree. Example: an amount of 50 with the box clear
            ' fails, the box ticked with an amount of 0 fails, and 50 with the box ticked passes.
            ' As in LineGreaterThan500, strError is set only when messages are on.
            If (chkChecked = False And LineAmount > 0) Or (chkChecked = True And LineAmount = 0) Then
                If DisplayMessage = True Then
                    strError = GetTextLanguage("If you entered a amount you must select at least one code (A, B or C). If you selected a code you must enter a amount.", "Si entro una cantidad debe marcar al menos un código (A, B or C). Si marcó un codigo debe entrar una cantidad.")
                End If
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidLine9F4806D(ByVal LineAmount As Decimal, ByVal chkChecked As Boolean, ByRef strError As String) As Boolean
            ' Same agreement rule as ValidLine8F4806D with a text naming codes A to D.
            If (chkChecked = False And LineAmount > 0) Or (chkChecked = True And LineAmount = 0) Then
                If DisplayMessage = True Then
                    strError = GetTextLanguage("If you entered a amount you must select at least one code (A, B, C or D). If you selected a code you must enter a amount.", "Si entro una cantidad debe marcar al menos un código (A, B, C o D). Si marcó un codigo debe entrar una cantidad.")
                End If
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidLine8And9F4806D(ByVal LineAmount As Decimal, ByVal chkChecked As Boolean) As Boolean
            If (chkChecked = False And LineAmount > 0) Or (chkChecked = True And LineAmount = 0) Then
                Return False
            Else
                Return True
            End If
        End Function


        Public Function Withheld_5Percent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form As Decimal
            ' No Math.Round is applied here. Example: paid 1000.30 gives 50.015, so 50.01 fails
            ' and 50.02 passes.
            F4806With_Form = CDbl(F4806Paid * 0.05)
            If F4806With < F4806With_Form Then
                strError = GetTextLanguage("Withheld amount must be at least 5% the amount paid.", "La cantidad retenida debe ser al menos 5% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_7PercentTotal(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form As Decimal
            ' Rounds the threshold to cents. Example: paid 1000.30 gives 70.021, rounded to 70.02,
            ' which passes.
            F4806With_Form = CDbl(F4806Paid * 0.07)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                strError = GetTextLanguage("Withheld amount must be at least 7% the amount paid.", "La cantidad retenida debe ser al menos 7% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function
        Public Function Withheld_7PercentTotal(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form As Decimal
            ' Same threshold and rounding as the strError overload.
            F4806With_Form = CDbl(F4806Paid * 0.07)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                Return False
            End If
            Return True
        End Function


        Public Function Withheld_125Percent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form As Decimal
            ' No rounding is applied here. Example: paid 1000.10 gives 125.0125, so 125.01 fails
            ' and 125.02 passes.
            F4806With_Form = CDbl(F4806Paid * 0.125)
            If F4806With < F4806With_Form Then
                strError = GetTextLanguage("Withheld amount must be at least 12.5% the amount paid.", "La cantidad retenida debe ser al menos 12.5% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function


        Public Function Withheld_10Percent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form As Decimal
            ' Threshold is 10% of the paid amount rounded to cents; paid 1000 needs at least
            ' 100.00.
            F4806With_Form = CDbl(F4806Paid * 0.1)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                strError = GetTextLanguage("Withheld amount must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos 10% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_10PercentTotal(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form As Decimal
            ' Same computation and text as Withheld_10Percent.
            F4806With_Form = CDbl(F4806Paid * 0.1)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                strError = GetTextLanguage("Withheld amount must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos 10% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function
        Public Function Withheld_10PercentTotal(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form As Decimal
            ' Same rounded 10% threshold with no text.
            F4806With_Form = CDbl(F4806Paid * 0.1)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_15PercentTotal(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form As Decimal
            ' Paid 1000 needs at least 150.00 withheld.
            F4806With_Form = CDbl(F4806Paid * 0.15)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                strError = GetTextLanguage("Withheld amount must be at least 15% the amount paid.", "La cantidad retenida debe ser al menos 15% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function
        Public Function Withheld_15PercentTotal(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form As Decimal
            ' Same rounded 15% threshold with no text.
            F4806With_Form = CDbl(F4806Paid * 0.15)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_2PercentTotal(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form As Decimal
            ' Paid 1000 needs at least 20.00 withheld.
            F4806With_Form = CDbl(F4806Paid * 0.02)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                strError = GetTextLanguage("The withheld amount must be at least 2% of amount paid.", "La cantidad retenida debe ser al menos 2% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function
        Public Function Withheld_2PercentTotal(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form As Decimal
            ' Same rounded 2% threshold with no text.
            F4806With_Form = CDbl(F4806Paid * 0.02)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_10Min17MaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Both bounds are inclusive after rounding; paid 1000 allows 100.00 to 170.00.
            F4806With_Form_MIN = CDbl(F4806Paid * 0.1)
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = CDbl(F4806Paid * 0.17)
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                strError = GetTextLanguage("The withheld amount must be at least from 10% up to 17% maximum amount paid.", "La cantidad retenida debe ser al menos 10% hasta un maximo de 17% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function

        Public Function F4807C_ValidAmountLine8(ByVal Line8 As Decimal, ByVal Line12 As Decimal, ByRef strError As String) As Boolean
            Dim Line8_Form As Decimal
            ' A positive Line8 must be at least 10% of Line12 and below Line12. With Line12 1000,
            ' 100.00 to 999.99 pass.
            Line8_Form = CDbl(Line12 * 0.1)
            Line8_Form = Math.Round(Line8_Form, 2)
            If Line8 > 0 Then
                If Line8 < Line8_Form Or Line8 >= Line12 Then
                    strError = GetTextLanguage("The amount of Line 8 must be 10% of Line 12. Not greater or equal to the Line 12.", "La cantidad de la Linea 8 debe ser el 10% de la Linea 12. No debe ser igual o mayor a la Linea 12.")
                    Return False
                Else
                    Return True
                End If
            End If
            Return True
        End Function
        Public Function F4807C_ValidAmountLine8(ByVal Line8 As Decimal, ByVal Line12 As Decimal) As Boolean
            Dim Line8_Form As Decimal
            ' Unlike the range in the strError overload, a non-zero Line8 here must equal the
            ' rounded 10% exactly, and negative values are tested too.
            Line8_Form = CDbl(Line12 * 0.1)
            Line8_Form = Math.Round(Line8_Form, 2)
            ' A zero Line8 passes. Otherwise, with Line12 1000 only 100.00 passes.
            If Line8 <> 0 And Line8 <> Line8_Form Then
                Return False
            Else
                Return True
            End If
        End Function

        Public Function Withheld_10Percent7C(ByVal Line5 As Decimal, ByVal Line12 As Decimal, ByRef strError As String) As Boolean
            Dim Line5_Form As Decimal
            ' Compares Line5 with 10% of Line12 rounded to cents.
            Line5_Form = CDbl(Line12 * 0.1)
            Line5_Form = Math.Round(Line5_Form, 2)
            If Line5 > 0 Then
                ' Line5 equal to or above Line12 fails. Worked: Line12 1000 accepts 100.00 up to
                ' 999.99.
                If Line5 < Line5_Form Or Line5 >= Line12 Then
                    strError = GetTextLanguage("The amount of Line 5 must be at least 10% of Line 12. Not greater or equal to the Line 12.", "La cantidad de la Linea 5 debe ser al menos 10% de la Linea 12. No debe ser igual o mayor a la Linea 12.")
                    Return False
                Else
                    Return True
                End If
            End If
            Return True

        End Function
        Public Function Withheld_10Percent7C(ByVal Line5 As Decimal, ByVal Line12 As Decimal) As Boolean
            Dim Line5_Form As Decimal
            ' Keeps only the lower bound, so a Line5 at or above Line12 passes here.
            Line5_Form = CDbl(Line12 * 0.1)
            Line5_Form = Math.Round(Line5_Form, 2)
            If Line5 > 0 Then
                If Line5 >= Line5_Form Then
                    Return True
                Else
                    Return False
                End If
            End If
            Return True
        End Function

        Public Function Withheld_10Min17MaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Same inclusive 10% to 17% range as the strError overload, with no text.
            F4806With_Form_MIN = CDbl(F4806Paid * 0.1)
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = CDbl(F4806Paid * 0.17)
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_20Min29MaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Inclusive range; paid 1000 allows 200.00 to 290.00.
            F4806With_Form_MIN = CDbl(F4806Paid * 0.2)
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = CDbl(F4806Paid * 0.29)
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                strError = GetTextLanguage("The withheld amount must be at least from 20% up to 29% maximum amount paid.", "La cantidad retenida debe ser al menos 20% hasta un maximo de 29% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_20Min29MaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Same inclusive 20% to 29% range with no text.
            F4806With_Form_MIN = CDbl(F4806Paid * 0.2)
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = CDbl(F4806Paid * 0.29)
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_20Percent7C(ByVal Line8 As Decimal, ByVal Line11 As Decimal, ByRef strError As String) As Boolean
            Dim Line8_Form As Decimal
            ' A positive Line8 must lie between 20% of Line11 and Line11, both inclusive. With
            ' Line11 1000, 200.00 to 1000.00 pass, so an amount equal to Line11 passes, unlike the
            ' Line12 checks above.
            Line8_Form = CDbl(Line11 * 0.2)
            Line8_Form = Math.Round(Line8_Form, 2)
            If Line8 > 0 Then
                If Line8 < Line8_Form Or Line8 > Line11 Then
                    strError = GetTextLanguage("The amount of Line 8 must be at least 20% and no greater than Line 11.", "La cantidad de la Linea 8 debe ser al menos 20% de la Linea 11 y no mayor que esta.")
                    Return False
                Else
                    Return True
                End If
            End If
            Return True

        End Function
        Public Function Withheld_20Percent7C(ByVal Line8 As Decimal, ByVal Line11 As Decimal) As Boolean
            ' Same rule as the strError overload; the threshold is computed only when Line8 is
            ' positive.
            If Line8 > 0 Then
                Dim Line8_Form As Decimal
                Line8_Form = CDbl(Line11 * 0.2)
                Line8_Form = Math.Round(Line8_Form, 2)
                If Line8 < Line8_Form Or Line8 > Line11 Then
                    Return False
                Else
                    Return True
                End If
            End If
            Return True

        End Function

        Public Function Withheld_2Min10MaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Inclusive range; paid 1000 allows 20.00 to 100.00.
            F4806With_Form_MIN = CDbl(F4806Paid * 0.02)
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = CDbl(F4806Paid * 0.1)
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                strError = GetTextLanguage("The withheld amount must be at least from 2% up to 10% maximum amount paid.", "La cantidad retenida debe ser al menos 2% hasta un maximo de 10% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function
        Public Function Withheld_2Min10MaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Same inclusive 2% to 10% range with no text.
            F4806With_Form_MIN = CDbl(F4806Paid * 0.02)
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = CDbl(F4806Paid * 0.1)
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_10Min25MaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Inclusive range; paid 1000 allows 100.00 to 250.00.
            F4806With_Form_MIN = CDbl(F4806Paid * 0.1)
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = CDbl(F4806Paid * 0.25)
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                strError = GetTextLanguage("The withheld amount must be at least from 10% up to 25% maximum amount paid.", "La cantidad retenida debe ser al menos 10% hasta un maximo de 25% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function
        Public Function Withheld_10Min25MaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Same inclusive 10% to 25% range with no text.
            F4806With_Form_MIN = CDbl(F4806Paid * 0.1)
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = CDbl(F4806Paid * 0.25)
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_125Min25MaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Inclusive range; paid 1000 allows 125.00 to 250.00.
            F4806With_Form_MIN = CDbl(F4806Paid * 0.125)
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = CDbl(F4806Paid * 0.25)
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                strError = GetTextLanguage("The withheld amount must be at least from 12.5% up to 25% maximum amount paid.", "La cantidad retenida debe ser al menos 12.5% hasta un maximo de 25% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function
        Public Function Withheld_125Min25MaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Same inclusive 12.5% to 25% range with no text.
            F4806With_Form_MIN = CDbl(F4806Paid * 0.125)
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = CDbl(F4806Paid * 0.25)
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_MinMaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByVal MinP As Decimal, ByVal MaxP As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            ' Uses Decimal arithmetic throughout, and Math.Round on a Decimal rounds midpoints to
            ' even. Example: paid 100.25 with MinP 0.1 gives 10.025, which rounds to 10.02.
            F4806With_Form_MIN = F4806Paid * MinP
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = F4806Paid * MaxP
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)
            ' A positive withholding against a zero paid amount passes before the range test,
            ' which would otherwise give both bounds 0 and reject it.
            If F4806Paid = 0 And F4806With > 0 Then
                Return True
            ElseIf F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                Dim strMin, strMax As String
                ' The percentages in the text are rounded to whole numbers with the same to-even
                ' rule, so MinP 0.125 gives 12.5 and shows as "12%".
                strMin = Math.Round(MinP * 100, 0) & "%"
                strMax = Math.Round(MaxP * 100, 0) & "%"
                strError = GetTextLanguage(String.Concat("The withheld amount must be at least ", strMin, " up to ", strMax, " maximum amount paid."), String.Concat("La cantidad retenida debe ser al menos ", strMin, " hasta un maximo de ", strMax, " de la cantidad pagada."))
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_MinMaxPercent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByVal MinP As Decimal, ByVal MaxP As Decimal) As Boolean
            Dim F4806With_Form_MIN, F4806With_Form_MAX As Decimal
            F4806With_Form_MIN = F4806Paid * MinP
            F4806With_Form_MIN = Math.Round(F4806With_Form_MIN, 2)
            F4806With_Form_MAX = F4806Paid * MaxP
            F4806With_Form_MAX = Math.Round(F4806With_Form_MAX, 2)

            ' Has no zero-paid shortcut: paid 0 with withheld 5 gives a maximum of 0 and fails.
            If F4806With < F4806With_Form_MIN Or F4806With > F4806With_Form_MAX Then
                Return False
            End If
            Return True
        End Function
        Public Function Withheld_20_29Percent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form20, F4806With_Form29 As Decimal
            ' Math.Round works on the Double product here before conversion. Example: paid 1000
            ' gives 200.00 and 290.00.
            F4806With_Form20 = CDbl(Math.Round((F4806Paid * 0.2), 2))
            F4806With_Form29 = CDbl(Math.Round((F4806Paid * 0.29), 2))

            ' A positive withholding against a zero paid amount passes. Zero paid with zero
            ' withheld also passes, because 0 equals both computed values.
            If F4806Paid = 0 And F4806With > 0 Then
                Return True
            ElseIf F4806With = F4806With_Form20 Or F4806With = F4806With_Form29 Then
                Return True
            End If

            strError = GetTextLanguage("Withheld amount must be 20% or 29%the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
            Return False

        End Function

        Public Function Withheld_20_29Percent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form20, F4806With_Form29 As Decimal
            F4806With_Form20 = CDbl(Math.Round((F4806Paid * 0.2), 2))
            F4806With_Form29 = CDbl(Math.Round((F4806Paid * 0.29), 2))

            ' Has no zero-paid shortcut, so paid 0 with withheld 5 fails here and passes in the
            ' strError overload.
            If F4806With = F4806With_Form20 Or F4806With = F4806With_Form29 Then
                Return True
            End If

            Return False

        End Function

        Public Function Withheld_29PercentTotal(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean
            Dim F4806With_Form As Decimal
            ' Paid 1000 needs at least 290.00 withheld.
            F4806With_Form = CDbl(F4806Paid * 0.29)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                strError = GetTextLanguage("Withheld amount must be at least 29% the amount paid.", "La cantidad retenida debe ser al menos 29% de la cantidad pagada.")
                Return False
            End If
            Return True
        End Function
        Public Function Withheld_29PercentTotal(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean
            Dim F4806With_Form As Decimal
            ' Same rounded 29% threshold with no text.
            F4806With_Form = CDbl(F4806Paid * 0.29)
            F4806With_Form = Math.Round(F4806With_Form, 2)
            If F4806With < F4806With_Form Then
                Return False
            End If
            Return True
        End Function

        Public Function Withheld_Percent(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByVal Percent As Decimal) As Boolean

            Dim F4806With_Form As Decimal
            ' Decimal times Decimal with no rounding. Example: paid 100.10 at 0.05 gives 5.005, so
            ' 5.00 fails and 5.01 passes.
            F4806With_Form = F4806Paid * Percent

            If F4806With < F4806With_Form Then
                Return False
            Else
                Return True
            End If

        End Function

    End Class
    'Summary and Reconciliation
    Public Class SummaryAndReconciliation
        ''' <summary>
        ''' The summary checks are stateless and, unlike BasicInfo's, never scan for digits. Here a
        ''' withholding agent name needs at least 2 untrimmed characters, so two spaces pass.
        ''' </summary>
        Public Function ValidWithholdingAgent(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length < 2 Then
                strError = GetTextLanguage("Please include the Name of the Withholding Agent.", "Favor de incluir el Nombre del Agente Retenedor.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Uses the trimmed length for both tests, unlike BasicInfo.ValidAddress, so "  AB  " fails
        ''' the 4-character minimum here.
        ''' </summary>
        Public Function ValidAddress(ByVal strValue As String, ByRef strError As String) As Boolean


            If Trim(strValue).Length = 0 Then
                strError = GetTextLanguage("Please include the  address.", "Favor de incluir la dirección.")
                Return False
            ElseIf Trim(strValue).Length < 4 Then
                strError = GetTextLanguage("Please include a minimum of 4 characters for the address.", "Favor de incluir como minimo 4 letras en la dirección.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Trimmed length of at least 4 with no digit scan, so "Area5" passes here and fails
        ''' BasicInfo.ValidCity.
        ''' </summary>
        Public Function ValidCity(ByVal strValue As String, ByRef strError As String) As Boolean
            If Trim(strValue).Length = 0 Then
                strError = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
                Return False
            ElseIf Trim(strValue).Length < 4 Then
                strError = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como minimo 4 letras en el municipio.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Needs exactly two characters with no digit scan, so "P1" passes here.
        ''' </summary>
        Public Function ValidState(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the state.", "Favor de incluir el estado.")
                Return False
            ElseIf strValue.Length <> 2 Then
                strError = GetTextLanguage("Please include a minimum of 2 characters for the state.", "Favor de incluir como minimo 2 letras en el estado.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Needs at least 5 characters with no digit scan and no blocked list, so "12345" passes
        ''' here although BasicInfo.ValidZipCode rejects it.
        ''' </summary>
        Public Function ValidZipCode(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
                Return False
            ElseIf strValue.Length < 5 Then
                strError = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 dígitos en el código postal.")
                Return False
            Else
                Return True
            End If
        End Function

        'Zip Code Extension
        Public Function ValidZipCodeExt(ByVal strValue As String, ByRef strError As String) As Boolean
            ' Same rule as BasicInfo.ValidZipCodeExt: empty passes, one to three characters fail,
            ' four or more pass.
            If strValue.Length > 0 And strValue.Length < 4 Then
                strError = GetTextLanguage("Please include a minimum of 4 digits for the zip code extension.", "Favor de incluir como mínimo 4 digitos en ls extension del codigo postal.")
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidTypeOfIndustry(ByVal strValue As String, ByRef strError As String) As Boolean
            ' Passes any non-empty text, untrimmed.
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Type of Industry.", "Favor de incluir la Clase de Industria.")
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidMunicipalCode(ByVal strValue As String, ByRef strError As String) As Boolean
            ' Passes any non-empty text, untrimmed.
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Municipal Code.", "Favor de incluir el Codigo Municipal.")
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidIndustrialCode(ByVal strValue As String, ByRef strError As String) As Boolean
            ' Passes any non-empty text, untrimmed.
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Industrial Code.", "Favor de incluir el Codigo Industrial.")
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidAmountToPaid(ByRef AmountToPaid As Decimal, ByVal TotalTaxWitheld As Decimal, ByVal TotalTaxPaid As Decimal, ByVal TotalDifference As Decimal) As Boolean

            ' Only when withholding exceeds payments must AmountToPaid equal TotalDifference,
            ' which the caller supplies. A mismatch always shows the message, overwrites the
            ' caller's amount with TotalDifference and returns False, so the caller should re-read
            ' it. When withholding is at or below payments, any amount passes.
            If TotalTaxWitheld > TotalTaxPaid Then
                If AmountToPaid <> TotalDifference Then
                    MsgBox(GetTextLanguage("The Amount to be Paid must be equal to the Total Difference. The Application will adjust the amount for you.", "La Cantidad a Pagar debe ser igual al Total de la Diferencia. El programa ajustara la cantidad por usted."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                    AmountToPaid = TotalDifference
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If

        End Function

        Public Function ValidMonthDistribution(ByVal TotalP1 As Decimal, ByVal TotalP2 As Decimal, ByRef strError As String) As Boolean
            ' Requires an exact Decimal match between the two totals.
            If TotalP1 <> TotalP2 Then
                strError = GetTextLanguage("The total amount on Part 1 must be equal to the totals on Part 2.", "El total de las cantidades en la parte 1 tiene que ser igual que el total de la parte 2.")
                Return False
            End If
            Return True
        End Function
        Public Function ValidMonthDistribution_ColA(ByVal TotalP1 As Decimal, ByVal TotalP2 As Decimal, ByRef strError As String) As Boolean
            ' Same comparison as ValidMonthDistribution; the English text is shared and the
            ' Spanish text names the columns being compared.
            If TotalP1 <> TotalP2 Then
                strError = GetTextLanguage("The total amount on Part 1 must be equal to the totals on Part 2.", "El Total de la Columna A Parte 2 NO puede ser diferente al Total de la Columna 1 Parte 1.")
                Return False
            End If
            Return True
        End Function
        Public Function ValidMonthDistribution_ColB(ByVal TotalP1 As Decimal, ByVal TotalP2 As Decimal, ByRef strError As String) As Boolean
            ' Same comparison as ValidMonthDistribution_ColA, with a Spanish text naming a
            ' different column pair.
            If TotalP1 <> TotalP2 Then
                strError = GetTextLanguage("The total amount on Part 1 must be equal to the totals on Part 2.", "El Total de la Columna B Parte 2 NO puede ser diferente al Total de la Columna 2 Parte 1.")
                Return False
            End If
            Return True
        End Function
        Public Function ValidMonthDistribution_ColD(ByVal TotalP1 As Decimal, ByVal TotalP2 As Decimal, ByRef strError As String) As Boolean
            ' Same comparison again, with its own Spanish text.
            If TotalP1 <> TotalP2 Then
                strError = GetTextLanguage("The total amount on Part 1 must be equal to the totals on Part 2.", "El Total de la Columna D Parte 2 NO puede ser diferente al Total de la Columna 5 Parte 1.")
                Return False
            End If
            Return True
        End Function
    End Class
    'Proxy Settings 
    Public Class ProxySettings
        ''' <summary>
        ''' Each proxy check passes any non-empty untrimmed text, so a single space passes.
        ''' </summary>
        Public Function ValidProxyServer(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Proxy Server.", "Favor de incluir el Servidor del Proxy.")
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidProxyDomain(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Proxy Domain.", "Favor de incluir el Dominio del Proxy.")
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Only emptiness is tested; text that is not a number still passes as a port.
        ''' </summary>
        Public Function ValidProxyPort(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Proxy Port.", "Favor de incluir el Puerto del Proxy.")
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidProxyUser(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Proxy User Name.", "Favor de incluir el Nombre del Usuario del Proxy.")
                Return False
            Else
                Return True
            End If
        End Function

        Public Function ValidProxyPass(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Proxy Password.", "Favor de incluir la Contraseña del Usuario del Proxy.")
                Return False
            Else
                Return True
            End If
        End Function
    End Class
End Class
