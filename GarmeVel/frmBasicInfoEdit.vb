''' <summary>
''' Shows the first row of tblBasicInfo for editing and saves it back. Load points the table adapter
''' at the shared Conn, fills the dataset, takes row 0 and turns its stored codes into text for
''' three unbound boxes. Continue runs ValidateInformation, which marks each failing field with
''' VALRENOError and counts failures. Only when the count is zero does the user get a save prompt,
''' and a Yes runs SaveChanges. SaveChanges commits the bound edits, copies the company address and
''' phone into the Postal* and CompanyPhone columns, and writes the table back. Continue (once
''' validation passes) and Cancel both show frmMainMenu again and close this form.
''' </summary>
Public Class frmBasicInfoEdit

    Private Sub frmBasicInfoEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must be set before Fill so the adapter reads through the shared Conn.
        ' Item(0) needs at least one row, so an empty table throws at the next lookup.
        TblBasicInfoTableAdapter.Connection = Conn
        TblBasicInfoTableAdapter.Fill(DsEntityInfo.tblBasicInfo)

        Dim theRow As dsEntityInfo.tblBasicInfoRow
        theRow = DsEntityInfo.tblBasicInfo.Item(0)
        Call Setunboundcontrols(theRow)


    End Sub

    ''' <summary>
    ''' Reads the company row from the file again, dropping unsaved edits.
    ''' </summary>
    Private Sub Menu_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Refresh.Click
        ' The whole load runs again. Setunboundcontrols only assigns text when a code matches a
        ' case, so a code with no match keeps whatever the box showed before.
        frmBasicInfoEdit_Load(sender, e)
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click

        ' When validation fails, the form stays open with its error icons showing. Answering No to
        ' the prompt still returns to the main menu, without saving.
        If ValidateInformation() Then
            If MsgBox(GetTextLanguage("Are you sure you want to save company information changes?", "¿Desea grabar los cambios?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                Call SaveChanges()
                MsgBox(GetTextLanguage("Changes saved succesfully!!!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
            End If
            frmMainMenu.Visible = True
            Me.Close()
        End If

    End Sub


    Private Sub SaveChanges()
        ' EndEdit pushes the edit still open in the bound controls into the row. Without it, the
        ' copies below and the Update would miss the last typed value.
        Me.TblBasicInfoBindingSource.EndEdit()
        Dim theRow As dsEntityInfo.tblBasicInfoRow
        theRow = DsEntityInfo.tblBasicInfo.Item(0)
        theRow.PostalAddress1 = theRow.CompanyPostalAddress1
        ' Address 2 and the phone are copied only when the source is not null. In that case the
        ' target column keeps its earlier value.
        If theRow.IsCompanyPostalAddress2Null = False Then theRow.PostalAddress2 = theRow.CompanyPostalAddress2
        theRow.PostalCity = theRow.CompanyPostalCity
        theRow.PostalState = theRow.CompanyPostalState
        theRow.PostalZipCode = theRow.CompanyPostalZip
        ' The form's phone box is bound to PhoneNumber; the returns read CompanyPhone.
        If theRow.IsPhoneNumberNull = False Then theRow.CompanyPhone = theRow.PhoneNumber

        ' Update writes the row's changes to the database through the adapter's commands on Conn.
        TblBasicInfoTableAdapter.Update(DsEntityInfo.tblBasicInfo)
    End Sub

    Private Function ValidateInformation() As Boolean
        Dim bValidateInfo As ValidateInfo.BasicInfo
        Dim strError As String
        Dim CountFailures As Integer

        bValidateInfo = New ValidateInfo.BasicInfo

        'Compaby Phone Number
        '--------------------
        CountFailures = 0
        strError = ""
        ' Each check starts with strError reset to empty and then passes it to SetError, so a
        ' check that leaves it empty clears the icon on that control.
        If bValidateInfo.ValidTelephoneNumber(CompanyPhone.Text, strError) = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(CompanyPhone, strError)

        strError = ""
        ' The second phone check writes to the same control, so its message replaces the first one
        ' on the icon. Both failures still add to CountFailures.
        If bValidateInfo.ValidPhoneNumber(CompanyPhone.Text, strError) = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(CompanyPhone, strError)

        'Company Address 1
        '-----------------
        strError = ""
        If bValidateInfo.ValidAddress(CompanyAddress1.Text, strError) = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(CompanyAddress1, strError)

        'Company City
        '------------
        strError = ""
        If bValidateInfo.ValidCity(CompanyCity.Text, strError) = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(CompanyCity, strError)


        'Company State
        '-------------
        strError = ""
        If bValidateInfo.ValidState(CompanyState.Text, strError) = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(CompanyState, strError)


        'Company Zip-Code
        '------------
        strError = ""
        If bValidateInfo.ValidZipCode(CompanyZipCode.Text, strError) = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(CompanyZipCode, strError)


        'Specialist Number
        '-----------------
        strError = ""
        ' The third argument passed to ValidSpecialistNumber is always an empty string here.
        If bValidateInfo.ValidSpecialistNumber(SpecialistNumber.Text, strError, "") = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(SpecialistNumber, strError)


        'Contact Person
        '-----------------
        strError = ""
        If bValidateInfo.ValidContactPerson(ContactPerson.Text, strError) = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(ContactPerson, strError)


        'Contact Phone
        '-----------------
        strError = ""
        If bValidateInfo.ValidTelephoneNumber(ContactPhone.Text, strError) = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(ContactPhone, strError)

        strError = ""
        If bValidateInfo.ValidPhoneNumber(ContactPhone.Text, strError) = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(ContactPhone, strError)


        'Pin/Social Secure Number
        '-----------------
        strError = ""
        If bValidateInfo.ValidPINSocSec(PINSocSec.Text, strError) = False Then
            CountFailures = CountFailures + 1
        End If
        VALRENOError.SetError(PINSocSec, strError)


        strError = ""
        ' The result is True only when no check failed. For example, two failed checks give a
        ' count of 2, so the function returns False. IIf returns an Object, which is converted to
        ' Boolean on return.
        Return IIf(CountFailures = 0, True, False)

    End Function


    ''' <summary>
    ''' Turns the row's stored codes into display text in the current language through
    ''' GetTextLanguage. These boxes are not bound to the row, so this runs on every load.
    ''' </summary>
    Private Sub Setunboundcontrols(ByVal theRow As dsEntityInfo.tblBasicInfoRow)
        'Setting Company Type of business
        '--------------------------------
        Dim strCTB As Integer
        strCTB = theRow.CompanyTypeofBusiness
        ' The codes are the company wizard's (ctrlBasicInfoNew); a value outside 1 to 6 leaves the text box empty.
        Select Case strCTB
            Case 1
                CompanyTypeofBusinessText.Text = GetTextLanguage("INDIVIDUAL", "INDIVIDUO")
            Case 2
                CompanyTypeofBusinessText.Text = GetTextLanguage("OTHERS", "OTROS")
            Case 3
                CompanyTypeofBusinessText.Text = GetTextLanguage("CORPORATION/EMPLOYER", "CORPORACION/PATRONO")
            Case 4
                CompanyTypeofBusinessText.Text = GetTextLanguage("PARTNERSHIP", "SOCIEDAD")
            Case 5
                CompanyTypeofBusinessText.Text = GetTextLanguage("ESTATE OR TRUST", "SUCESION O FIDEICOMISO")
            Case 6
                CompanyTypeofBusinessText.Text = GetTextLanguage("GOVERNMENT AGENCY", "AGENCIA GUBERNAMENTAL")
        End Select


        'Fill EmployerCodeTMP
        '--------------------
        Dim strEmployerCode As String
        strEmployerCode = theRow.EmployerCode
        Select Case strEmployerCode
            Case "A"
                ' Employer codes are A, H and R. The translated label is upper-cased, so it looks
                ' the same in either language mode.
                EmployerCodeTMP.Text = UCase(GetTextLanguage("Agriculture", "Agricultura"))
            Case "H"
                EmployerCodeTMP.Text = UCase(GetTextLanguage("Household", "Doméstico"))
            Case "R"
                EmployerCodeTMP.Text = UCase(GetTextLanguage("All Others", "Cualquier Otro"))
        End Select

        'Fill PreparerCodeTMP
        '-------------------
        Dim strPreparerCode As String
        strPreparerCode = theRow.PreparerCode
        Select Case strPreparerCode
            Case "A"
                ' Preparer codes are A and L. Any other code leaves PreparerCodeTMP unchanged.
                PreparerCodeTMP.Text = UCase(GetTextLanguage("Accounting Firm", "Contable"))
            Case "L"
                PreparerCodeTMP.Text = UCase(GetTextLanguage("Self-Prepared", "Patrono"))
        End Select


    End Sub

    ''' <summary>
    ''' Cancel and the Close menu share this handler. Update is never called here, so any unsaved
    ''' edits are lost.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click, MenuClose.Click
        frmMainMenu.Visible = True
        Me.Close()
    End Sub
End Class
