' Imports payee rows into the client database by checking each one against the form type chosen in
' cmbFormType and then saving the rows that pass. A log row is inserted first, and its identity
' becomes logID, which every payee and form record inserted later carries. Each input row is
' normalised, validated field by field into a matching error row, and then routed one of two ways.
' A row with errors is added to dtError. A clean row gets a payee, an optional bank account and a
' form record, unless an identical form record already exists. Every adapter shares the control's
' Connection, because each identity lookup must run on the same connection right after its insert.
' After the loop the log is updated with the inserted count, an error report is shown if any rows
' failed, and the grid is reloaded.
Imports System.Data.OleDb

Imports VALRENO.Utilities

Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Works through importData one row at a time and keeps no state between rows except
    ''' lineNumber, importCount and dtError. Source changes only the line number written to the
    ''' error rows. A rejected row leaves the database untouched. A clean row can insert up to three
    ''' records: a payee, an account and a form record.
    ''' </summary>
    Private Sub ProcessPayeeImportData(ByVal importData As dsImport.F4806XImportLayoutDataTable, ByVal Source As NavigationControl.ImportSourceEnum)

        'Handle already reaching max records allowed for IEL.
        Dim intPayeeCount As Integer = (From DataRow In DsClientData.tblF4806XGridView
                                       Where _
                                           DataRow.OrigAmend = 1).Count
        ' Only grid rows with OrigAmend = 1 count toward the limit, and the check runs only for
        ' IEL hosts. For example, 240 such rows plus 10 imported rows gives 250, which is compared
        ' with MAX_RECORDS. If the limit is exceeded, the whole import is refused before any log
        ' row is written, so nothing is partly imported.
        If MyHostType = ReturnType.IEL AndAlso (intPayeeCount + importData.Count) > MAX_RECORDS Then
            MsgBox("Usted ha llegado al máximo de 249 records permitidos.", MsgBoxStyle.Critical, "Aviso al Usuario")
            Exit Sub
        End If

        ' Identity of the log row inserted below. It is passed to every payee and form record
        ' insert so that they can be traced to this import.
        Dim logID As Integer
        ' Counts only the form records actually inserted. Rejected rows and duplicates are not
        ' counted, so the final message can show fewer records than were read.
        Dim importCount As Integer
        ' Advances once for every input row, rejected or not, so the line numbers in the error
        ' report follow the input order.
        Dim lineNumber As Int32 = 1
        Dim objLogTableAdapter As dsImportTableAdapters.tblImportLogTableAdapter
        Dim newdr As dsImport.tblImportErrorRow
        Dim ef As New VALRENO.Utilities.Functions
        ' Receives one row per rejected or duplicate input row. It is the data source of the error
        ' report shown at the end.
        Dim dtError As New dsImport.tblImportErrorDataTable
        Dim dtPayees As New dsImport.F4806XImportLayoutDataTable 'Import layout datatable.
        Dim strCode As String = ""

        ' Turns the selected form value into the code used for the log row and the progress bar
        ' title. A value outside these four cases leaves strCode empty.
        Select Case cmbFormType.SelectedValue
            Case "2"
                strCode = "480.6A"
            Case "3"
                strCode = "480.6B"
            Case "5"
                strCode = "480.6C"
            Case "X"
                strCode = "480.6D"
        End Select

        objLogTableAdapter = New dsImportTableAdapters.tblImportLogTableAdapter
        objLogTableAdapter.Connection = Connection

        ' The log adapter, and the adapters created below, all share this one connection. Opening
        ' it here means the identity query that follows sees the insert made on it.
        If objLogTableAdapter.Connection.State <> ConnectionState.Open Then
            objLogTableAdapter.Connection.Open()
        End If


        ' The log row starts with a count of 0. It is completed after the loop by Update, using
        ' the same logID and the final importCount.
        objLogTableAdapter.Insert(strCode, 0, Nothing)

        ' @@IDENTITY returns the last identity created on this connection, so the query must run
        ' immediately after the insert and on the same connection. Another insert in between would
        ' return a different ID.
        Dim logTransactionCmd As New OleDbCommand("SELECT @@IDENTITY", objLogTableAdapter.Connection)
        logID = logTransactionCmd.ExecuteScalar()
        logTransactionCmd = Nothing

        Dim newPayeeAdapter As New dsClientDataTableAdapters.tblPayeesTableAdapter
        Dim newF4806XAdapter As New dsClientDataTableAdapters.tblF4806XTableAdapter
        Dim newAcctAdapter As New dsClientDataTableAdapters.tblPayeesAcctsTableAdapter

        ' Giving every adapter the same connection lets each later @@IDENTITY query read back the
        ' row that its own adapter just inserted.
        newAcctAdapter.Connection = Connection
        newPayeeAdapter.Connection = Connection
        newF4806XAdapter.Connection = Connection

        ' The maximum is reset to the row count, and each loop pass advances the bar by exactly
        ' one step.
        Dim mybar As New VALRENO.Utilities.ProgressBar("Import " & strCode, 0, 100, 1)
        mybar.progressMax = importData.Rows.Count
        mybar.InitializeProgress()
        mybar.Show()

        'Parse through all the payees found in the table.
        For Each drP1 As dsImport.F4806XImportLayoutRow In importData.Rows
            Dim ErrorFlag As Integer

            mybar.IncreaseProgress()

            ErrorFlag = 0
            newdr = dtError.NewtblImportErrorRow
            If Source = NavigationControl.ImportSourceEnum.Excel Then
                newdr.LineNumber = CType(lineNumber + 1, Int16)
            Else
                newdr.LineNumber = CType(lineNumber, Int16)
            End If

            ' Every null column becomes its default value, or an empty string when there is no
            ' default. Every other value is trimmed as text. Without this, reading a typed column
            ' property that holds DBNull would throw in the checks below.
            For Each col As DataColumn In importData.Columns
                If drP1.IsNull(col) Then
                    If ef.IsNull(col.DefaultValue) Then
                        drP1(col.ColumnName) = ""
                    Else
                        drP1(col.ColumnName) = col.DefaultValue
                    End If
                Else
                    drP1(col.ColumnName) = drP1(col.ColumnName).ToString.Trim
                End If
            Next

            drP1.F4806Paid01 = ef.IsNull(drP1.F4806Paid01, 0)
            drP1.F4806Paid02 = ef.IsNull(drP1.F4806Paid02, 0)
            drP1.F4806Paid03 = ef.IsNull(drP1.F4806Paid03, 0)
            drP1.F4806Paid04 = ef.IsNull(drP1.F4806Paid04, 0)
            drP1.F4806Paid05 = ef.IsNull(drP1.F4806Paid05, 0)
            drP1.F4806Paid06 = ef.IsNull(drP1.F4806Paid06, 0)
            drP1.F4806Paid07 = ef.IsNull(drP1.F4806Paid07, 0)
            drP1.F4806Paid08 = ef.IsNull(drP1.F4806Paid08, 0)
            drP1.F4806Paid09 = ef.IsNull(drP1.F4806Paid09, 0)
            drP1.F4806Paid10 = ef.IsNull(drP1.F4806Paid10, 0)
            drP1.F4806Paid11 = ef.IsNull(drP1.F4806Paid11, 0)

            drP1.F4806With01 = ef.IsNull(drP1.F4806With01, 0)
            drP1.F4806With02 = ef.IsNull(drP1.F4806With02, 0)
            drP1.F4806With03 = ef.IsNull(drP1.F4806With03, 0)
            drP1.F4806With04 = ef.IsNull(drP1.F4806With04, 0)
            drP1.F4806With05 = ef.IsNull(drP1.F4806With05, 0)
            drP1.F4806With06 = ef.IsNull(drP1.F4806With06, 0)
            drP1.F4806With07 = ef.IsNull(drP1.F4806With07, 0)
            drP1.F4806With08 = ef.IsNull(drP1.F4806With08, 0)
            drP1.F4806With09 = ef.IsNull(drP1.F4806With09, 0)
            drP1.F4806With10 = ef.IsNull(drP1.F4806With10, 0)
            drP1.F4806With11 = ef.IsNull(drP1.F4806With11, 0)


            ' Each amount is rounded to 2 decimals using the configured rounding behaviour. For
            ' example, 10.005 becomes 10.00 or 10.01 depending on RoundBehaviorINFO. One that is no
            ' number is left as it is for the checks below to flag.
            drP1.F4806Paid01 = RoundAmount(drP1.F4806Paid01)
            drP1.F4806Paid02 = RoundAmount(drP1.F4806Paid02)
            drP1.F4806Paid03 = RoundAmount(drP1.F4806Paid03)
            drP1.F4806Paid04 = RoundAmount(drP1.F4806Paid04)
            drP1.F4806Paid05 = RoundAmount(drP1.F4806Paid05)
            drP1.F4806Paid06 = RoundAmount(drP1.F4806Paid06)
            drP1.F4806Paid07 = RoundAmount(drP1.F4806Paid07)
            drP1.F4806Paid08 = RoundAmount(drP1.F4806Paid08)
            drP1.F4806Paid09 = RoundAmount(drP1.F4806Paid09)
            drP1.F4806Paid10 = RoundAmount(drP1.F4806Paid10)
            drP1.F4806Paid11 = RoundAmount(drP1.F4806Paid11)

            drP1.F4806With01 = RoundAmount(drP1.F4806With01)
            drP1.F4806With02 = RoundAmount(drP1.F4806With02)
            drP1.F4806With03 = RoundAmount(drP1.F4806With03)
            drP1.F4806With04 = RoundAmount(drP1.F4806With04)
            drP1.F4806With05 = RoundAmount(drP1.F4806With05)
            drP1.F4806With06 = RoundAmount(drP1.F4806With06)
            drP1.F4806With07 = RoundAmount(drP1.F4806With07)
            drP1.F4806With08 = RoundAmount(drP1.F4806With08)
            drP1.F4806With09 = RoundAmount(drP1.F4806With09)
            drP1.F4806With10 = RoundAmount(drP1.F4806With10)
            drP1.F4806With11 = RoundAmount(drP1.F4806With11)

            ' The SSN is copied so the report can identify the row. It is the only input value
            ' carried into the error row.
            newdr.SocialSecurityNo = drP1.SocialSecurityNo
            ' ErrorFlag counts failed checks rather than holding one flag. Several checks can add
            ' to it for the same field, and only whether it ends above zero decides how the row is
            ' routed.
            ErrorFlag = 0

            'Validate Form Type.
            If String.IsNullOrEmpty(drP1.TypeOfWithholding) Then
                ErrorFlag += 1
                newdr.TypeOfWithhldingsFlag = True
            Else
                Select Case drP1.TypeOfWithholding.ToUpper
                    Case "A"
                        drP1.TypeOfWithholding = "2"
                    Case "B"
                        drP1.TypeOfWithholding = "3"
                    Case "C"
                        drP1.TypeOfWithholding = "5"
                    Case "D"
                        drP1.TypeOfWithholding = "X"
                    Case Else
                        drP1.TypeOfWithholding = ""
                        ErrorFlag += 1
                        newdr.TypeOfWithhldingsFlag = True
                End Select
            End If
            ' The mapped code must equal the selected form. For example, a row with "C" (code "5")
            ' imported while form "2" is selected is flagged. An empty or unknown type also fails
            ' here, so it counts twice.
            If drP1.TypeOfWithholding <> cmbFormType.SelectedValue Then
                ErrorFlag += 1
                newdr.TypeOfWithhldingsFlag = True
            End If


            'Look up the payee ID; if there is none the payee is inserted later.
            Dim lngPayeeID As New Integer?
            Dim blNonResident As New Boolean?

            'if the ssn is empty throw an error else look up the payee id
            If String.IsNullOrEmpty(drP1.SocialSecurityNo) Then
                newdr.SocialSecurityNoFlag = True
                ErrorFlag += 1
            Else
                'Validate Social Security Number
                If cmbFormType.SelectedValue = "5" Then
                    If drP1.SocialSecurityNo.Length = 0 OrElse drP1.SocialSecurityNo.Length > 12 OrElse
                       ValidSSN(drP1.SocialSecurityNo) = False Then
                        newdr.SocialSecurityNoFlag = True
                        ErrorFlag += 1
                    End If
                Else
                    If drP1.SocialSecurityNo.Length <> 9 OrElse Not IsNumeric(drP1.SocialSecurityNo) OrElse
                       ValidSSN(drP1.SocialSecurityNo) = False Then
                        newdr.SocialSecurityNoFlag = True
                        ErrorFlag += 1
                    End If
                End If


                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'need to find the payee so we can check the ENG status
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                Try
                    ' GetPayeeID looks the payee up by EntityID and SSN. Any exception is
                    ' swallowed and leaves lngPayeeID empty, so a failed lookup is handled the
                    ' same way as a new payee.
                    lngPayeeID = newPayeeAdapter.GetPayeeID(EntityID, drP1.SocialSecurityNo)
                Catch
                End Try

                Try
                    ' Runs even when lngPayeeID is empty. Any exception is swallowed and leaves
                    ' blNonResident without a value, which skips both status checks below.
                    blNonResident = newPayeeAdapter.GetEngagedStatus(lngPayeeID)
                Catch
                End Try

                ' A status of True is rejected on form "5", and False is rejected on forms "2",
                ' "3" and "X". Both cases are reported under the withholding type flag rather than
                ' under a separate one.
                If blNonResident.HasValue Then
                    If blNonResident.Value = True Then

                        'Engaged payees are not allowed on form type 5.
                        If cmbFormType.SelectedValue = "5" Then
                            newdr.TypeOfWithhldingsFlag = True
                            ErrorFlag += 1
                        End If
                    Else
                        'non residents only allowed for form type 5... so throw error if we are trying to insert anything
                        'other than form 5.
                        If cmbFormType.SelectedValue = "2" _
                            Or cmbFormType.SelectedValue = "3" _
                            Or cmbFormType.SelectedValue = "X" Then
                            newdr.TypeOfWithhldingsFlag = True
                            ErrorFlag += 1
                        End If
                    End If
                End If

                'Validate Social Security Number
                If ValidSSN(drP1.SocialSecurityNo) = False Then
                    newdr.SocialSecurityNoFlag = True
                    ErrorFlag += 1
                End If


            End If

            'Validate the name.
            If String.IsNullOrEmpty(drP1.Name) Then
                newdr.NameFlag = True
                ErrorFlag += 1
            Else
                If drP1.Name.Length < 3 Then
                    newdr.NameFlag = True
                    ErrorFlag += 1
                End If
            End If

            'Validate the address.
            If String.IsNullOrEmpty(drP1.PayeeAddress1) Then
                newdr.PayeeAddress1Flag = True
                ErrorFlag += 1
            Else
                If drP1.PayeeAddress1.Length > 50 Or drP1.PayeeAddress1.Length < 4 Then
                    newdr.PayeeAddress1Flag = True
                    ErrorFlag += 1
                End If
            End If

            If String.IsNullOrEmpty(drP1.PayeeAddress2) Then
                drP1.PayeeAddress2 = ""
            Else
                If drP1.PayeeAddress2.Length > 50 Then
                    newdr.PayeeAddress2Flag = True
                    ErrorFlag += 1
                End If
            End If


            'Validate the city.
            If String.IsNullOrEmpty(drP1.PayeeCity) Or ValidCity(drP1.PayeeCity) = False Then
                newdr.PayeeCityFlag = True
                ErrorFlag += 1
            Else
                If drP1.PayeeCity.Length > 30 Then
                    newdr.PayeeCityFlag = True
                    ErrorFlag += 1
                End If
            End If

            'Validate the state code.
            If String.IsNullOrEmpty(drP1.PayeeState) Then
                newdr.PayeeStateFlag = True
                ErrorFlag += 1
            Else
                ' The state must be exactly 2 characters and must also pass ValidState.
                If drP1.PayeeState.Length <> 2 Or ValidState(drP1.PayeeState) = False Then
                    newdr.PayeeStateFlag = True
                    ErrorFlag += 1
                End If
            End If


            'Valiidate the zip code.
            If String.IsNullOrEmpty(drP1.PayeeZipCode) Then
                newdr.PayeeZipCodeFlag = True
                ErrorFlag += 1
            Else
                ' Dashes are removed before the length test, and the stripped value is what gets
                ' stored. For example, "12345-6789" becomes "123456789", which is 9 characters and
                ' passes.
                drP1.PayeeZipCode = drP1.PayeeZipCode.Replace("-", "")
                ' And binds tighter than Or, so this reads as (length is neither 5 nor 9) or
                ' ValidZipCode fails. For example, a 7-digit zip code fails because of its length.
                If drP1.PayeeZipCode.Length <> 5 And drP1.PayeeZipCode.Length <> 9 Or ValidZipCode(drP1.PayeeZipCode) = False Then
                    newdr.PayeeZipCodeFlag = True
                    ErrorFlag += 1
                End If
            End If

            'Validate the type of business.

            If Val(drP1.TypeOfBusiness) > 0 And Val(drP1.TypeOfBusiness) < 7 Then
            Else
                newdr.TypeOfBusinessFlag = True
                ErrorFlag += 1
            End If

            'validate the bank account number.
            Dim intAcctID As New Integer?
            ' An account number longer than 20 characters is flagged. For a payee that already
            ' exists, the account is looked up by payee and number. A failed lookup leaves
            ' intAcctID empty, so the account is inserted later.
            If drP1.IsBankAccountNumberNull Then
                drP1.BankAccountNumber = ""
            Else
                If drP1.BankAccountNumber.Length > 20 Then
                    newdr.BankAccountNumberFlag = True
                    ErrorFlag += 1
                Else

                    'if the payee exists then look up the account.
                    If lngPayeeID.HasValue Then
                        Try
                            intAcctID = newAcctAdapter.GetAccntId(lngPayeeID.Value, drP1.BankAccountNumber)
                        Catch
                        End Try
                    End If

                End If

            End If

            'An account number needs amounts on the account lines.
            Dim decPaidAmount As Decimal = 0
            Dim decOtherAmount As Decimal = 0
            Select Case drP1.TypeOfWithholding.ToUpper
                Case "2"
                    Decimal.TryParse(drP1.F4806Paid05, decPaidAmount)
                    Decimal.TryParse(drP1.F4806Paid06, decOtherAmount)
                Case "3"
                    Decimal.TryParse(drP1.F4806Paid05, decPaidAmount)
                    Decimal.TryParse(drP1.F4806Paid06, decOtherAmount)
                Case "5"
                    Decimal.TryParse(drP1.F4806Paid04, decPaidAmount)
                    Decimal.TryParse(drP1.F4806Paid07, decOtherAmount)
                Case Else
                    Decimal.TryParse(drP1.F4806Paid08, decPaidAmount)
                    Decimal.TryParse(drP1.F4806Paid09, decOtherAmount)
            End Select

            ' A row with a bank account number is rejected when the two amounts picked above add
            ' up to zero; one that is no number counts as 0 here and is flagged below. Rows
            ' without an account skip this check.
            If (Not drP1.BankAccountNumber.Length = 0) And (decOtherAmount + decPaidAmount = 0) Then
                newdr.BankAccountNumberFlag = True
                ErrorFlag += 1
            End If

            'Validate that the amounts are numeric.
            If Not Decimal.TryParse(drP1.F4806Paid01, New Decimal) Then
                newdr.F4806Paid01Flag = True
                ErrorFlag += 1
                drP1.F4806Paid01 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With01, New Decimal) Then
                newdr.F4806With01Flag = True
                ErrorFlag += 1
                drP1.F4806With01 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806Paid02, New Decimal) Then
                newdr.F4806Paid02Flag = True
                ErrorFlag += 1
                drP1.F4806Paid02 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With02, New Decimal) Then
                newdr.F4806With02Flag = True
                ErrorFlag += 1
                drP1.F4806With02 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806Paid03, New Decimal) Then
                newdr.F4806Paid03Flag = True
                ErrorFlag += 1
                drP1.F4806Paid03 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With03, New Decimal) Then
                newdr.F4806With03Flag = True
                ErrorFlag += 1
                drP1.F4806With03 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806Paid04, New Decimal) Then
                newdr.F4806Paid04Flag = True
                ErrorFlag += 1
                drP1.F4806Paid04 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With04, New Decimal) Then
                newdr.F4806With04Flag = True
                ErrorFlag += 1
                drP1.F4806With04 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806Paid05, New Decimal) Then
                newdr.F4806Paid05Flag = True
                ErrorFlag += 1
                drP1.F4806Paid05 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With05, New Decimal) Then
                newdr.F4806With05Flag = True
                ErrorFlag += 1
                drP1.F4806With05 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806Paid06, New Decimal) Then
                newdr.F4806Paid06Flag = True
                ErrorFlag += 1
                drP1.F4806Paid06 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With06, New Decimal) Then
                newdr.F4806With06Flag = True
                ErrorFlag += 1
                drP1.F4806With06 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806Paid07, New Decimal) Then
                newdr.F4806Paid07Flag = True
                ErrorFlag += 1
                drP1.F4806Paid07 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With07, New Decimal) Then
                newdr.F4806With07Flag = True
                ErrorFlag += 1
                drP1.F4806With07 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806Paid08, New Decimal) Then
                newdr.F4806Paid08Flag = True
                ErrorFlag += 1
                drP1.F4806Paid08 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With08, New Decimal) Then
                newdr.F4806With08Flag = True
                ErrorFlag += 1
                drP1.F4806With08 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806Paid09, New Decimal) Then
                newdr.F4806Paid09Flag = True
                ErrorFlag += 1
                drP1.F4806Paid09 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With09, New Decimal) Then
                newdr.F4806With09Flag = True
                ErrorFlag += 1
                drP1.F4806With09 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806Paid10, New Decimal) Then
                newdr.F4806Paid10Flag = True
                ErrorFlag += 1
                drP1.F4806Paid10 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With10, New Decimal) Then
                newdr.F4806With10Flag = True
                ErrorFlag += 1
                drP1.F4806With10 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806Paid11, New Decimal) Then
                newdr.F4806Paid11Flag = True
                ErrorFlag += 1
                drP1.F4806Paid11 = 0
            End If

            If Not Decimal.TryParse(drP1.F4806With11, New Decimal) Then
                newdr.F4806With11Flag = True
                ErrorFlag += 1
                drP1.F4806With11 = 0
            End If


            ' Withholding rules depend on the form. Form "2" has no line checks here. On the other
            ' forms, a line is flagged when WithheldMissing returns True. Otherwise, on IEL hosts
            ' only, the line is also flagged when the percentage helper called with that line's
            ' rates returns True.
            Select Case drP1.TypeOfWithholding.ToUpper
                Case "2"

                Case "3"
                    If WithheldMissing(drP1.F4806Paid01, drP1.F4806With01) Then
                        newdr.F4806With01Flag = True
                        ErrorFlag += 1
                    End If

                    If WithheldMissing(drP1.F4806Paid02, drP1.F4806With02) Then
                        newdr.F4806With02Flag = True
                        ErrorFlag += 1
                    End If

                    If WithheldMissing(drP1.F4806Paid03, drP1.F4806With03) Then
                        newdr.F4806With03Flag = True
                        ErrorFlag += 1
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(drP1.F4806Paid03, drP1.F4806With03, 0.07D) Then
                        newdr.F4806With03Flag = True
                        ErrorFlag += 1
                    End If

                    If WithheldMissing(drP1.F4806Paid04, drP1.F4806With04) Then
                        newdr.F4806With04Flag = True
                        ErrorFlag += 1
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(drP1.F4806Paid04, drP1.F4806With04, 0.07D, 0.1D) Then
                        newdr.F4806With04Flag = True
                        ErrorFlag += 1
                    End If

                    If WithheldMissing(drP1.F4806Paid05, drP1.F4806With05) Then
                        ErrorFlag += 1
                        newdr.F4806With05Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(drP1.F4806Paid05, drP1.F4806With05, 0.2D) Then
                        ErrorFlag += 1
                        newdr.F4806With05Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid06, drP1.F4806With06) Then
                        ErrorFlag += 1
                        newdr.F4806With06Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(drP1.F4806Paid06, drP1.F4806With06, 0.1D) Then
                        ErrorFlag += 1
                        newdr.F4806With06Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid07, drP1.F4806With07) Then
                        ErrorFlag += 1
                        newdr.F4806With07Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(drP1.F4806Paid07, drP1.F4806With07, 0.1D, 0.17D) Then
                        ErrorFlag += 1
                        newdr.F4806With07Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid08, drP1.F4806With08) Then
                        ErrorFlag += 1
                        newdr.F4806With08Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentFromTo(drP1.F4806Paid08, drP1.F4806With08, 0.02D, 0.1D) Then
                        ErrorFlag += 1
                        newdr.F4806With08Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid09, drP1.F4806With09) Then
                        ErrorFlag += 1
                        newdr.F4806With09Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(drP1.F4806Paid09, drP1.F4806With09, 0.1D) Then
                        ErrorFlag += 1
                        newdr.F4806With09Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid10, drP1.F4806With10) Then
                        ErrorFlag += 1
                        newdr.F4806With10Flag = True
                    End If

                    If CDec(drP1.F4806Paid01) + CDec(drP1.F4806Paid02) + CDec(drP1.F4806Paid03) + _
                       CDec(drP1.F4806Paid04) + CDec(drP1.F4806Paid05) + CDec(drP1.F4806Paid06) + _
                       CDec(drP1.F4806Paid07) + CDec(drP1.F4806Paid08) + CDec(drP1.F4806Paid09) + _
                       CDec(drP1.F4806Paid10) = 0D Then

                        newdr.AmountsFlag = True
                        ErrorFlag += 1
                    End If

                Case "5"
                    If WithheldMissing(drP1.F4806Paid01, drP1.F4806With01) Then
                        ErrorFlag += 1
                        newdr.F4806With01Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(drP1.F4806Paid01, drP1.F4806With01, 0.2D, 0.29D) Then
                        ErrorFlag += 1
                        newdr.F4806With01Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid02, drP1.F4806With02) Then
                        ErrorFlag += 1
                        newdr.F4806With02Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(drP1.F4806Paid02, drP1.F4806With02, 0.2D) Then
                        ErrorFlag += 1
                        newdr.F4806With02Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid03, drP1.F4806With03) Then
                        ErrorFlag += 1
                        newdr.F4806With03Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(drP1.F4806Paid03, drP1.F4806With03, 0.1D, 0.25D) Then
                        ErrorFlag += 1
                        newdr.F4806With03Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid04, drP1.F4806With04) Then
                        ErrorFlag += 1
                        newdr.F4806With04Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(drP1.F4806Paid04, drP1.F4806With04, 0.1D) Then
                        ErrorFlag += 1
                        newdr.F4806With04Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid05, drP1.F4806With05) Then
                        ErrorFlag += 1
                        newdr.F4806With05Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(drP1.F4806Paid05, drP1.F4806With05, 0.2D, 0.29D) Then
                        ErrorFlag += 1
                        newdr.F4806With05Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid06, drP1.F4806With06) Then
                        ErrorFlag += 1
                        newdr.F4806With06Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(drP1.F4806Paid06, drP1.F4806With06, 0.1D) Then
                        ErrorFlag += 1
                        newdr.F4806With06Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid07, drP1.F4806With07) Then
                        ErrorFlag += 1
                        newdr.F4806With07Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(drP1.F4806Paid07, drP1.F4806With07, 0.2D, 0.29D) Then
                        ErrorFlag += 1
                        newdr.F4806With07Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid08, drP1.F4806With08) Then
                        ErrorFlag += 1
                        newdr.F4806With08Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(drP1.F4806Paid08, drP1.F4806With08, 0.2D, 0.29D) Then
                        ErrorFlag += 1
                        newdr.F4806With08Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid09, drP1.F4806With09) Then
                        ErrorFlag += 1
                        newdr.F4806With09Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(drP1.F4806Paid09, drP1.F4806With09, 0.2D, 0.29D) Then
                        ErrorFlag += 1
                        newdr.F4806With09Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid10, drP1.F4806With10) Then
                        ErrorFlag += 1
                        newdr.F4806With10Flag = True
                    ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(drP1.F4806Paid10, drP1.F4806With10, 0.1D) Then
                        ErrorFlag += 1
                        newdr.F4806With10Flag = True
                    End If

                    If WithheldMissing(drP1.F4806Paid11, drP1.F4806With11) Then
                        ErrorFlag += 1
                        newdr.F4806With11Flag = True
                    End If

                    If CDec(drP1.F4806Paid01) + CDec(drP1.F4806Paid02) + CDec(drP1.F4806Paid03) + _
                       CDec(drP1.F4806Paid04) + CDec(drP1.F4806Paid05) + CDec(drP1.F4806Paid06) + _
                       CDec(drP1.F4806Paid07) + CDec(drP1.F4806Paid08) + CDec(drP1.F4806Paid09) + _
                       CDec(drP1.F4806Paid10) + CDec(drP1.F4806Paid11) = 0D Then

                        ErrorFlag += 1
                        newdr.AmountsFlag = True
                    End If

                Case Else

                    Dim line8A As Boolean = False
                    Dim line9A As Boolean = False

                    Select Case drP1.F4806Line8.ToUpper
                        Case "A", "B", "C"
                            line8A = True
                        Case Else
                            line8A = False
                    End Select

                    Select Case drP1.F4806Line9.ToUpper
                        Case "A", "B", "C", "D"
                            line9A = True
                        Case Else
                            line9A = False
                    End Select

                    '5.1 VALIDATIONS
                    If Not ValidCheckLine8(line8A, drP1.F4806Paid08) Then
                        ErrorFlag += 1
                        newdr.F4806Paid08Flag = True
                    End If

                    If ValidAmount4806D(drP1.F4806Paid09) = False Then
                        ErrorFlag += 1
                        newdr.F4806Paid09Flag = True
                    End If

                    If Not ValidCheckLine9(line9A, drP1.F4806Paid09) Then
                        ErrorFlag += 1
                        newdr.F4806Paid09Flag = True
                    End If

                    If ValidAmount4806D(drP1.F4806Paid10) = False Then
                        ErrorFlag += 1
                        newdr.F4806Paid10Flag = True
                    End If

                    If CDec(drP1.F4806Paid01) + CDec(drP1.F4806Paid02) + CDec(drP1.F4806Paid03) + _
                            CDec(drP1.F4806Paid04) + CDec(drP1.F4806Paid05) + CDec(drP1.F4806Paid06) + _
                            CDec(drP1.F4806Paid07) + CDec(drP1.F4806Paid08) + CDec(drP1.F4806Paid09) + _
                            CDec(drP1.F4806Paid10) = 0D Then

                        ErrorFlag += 1
                    End If
            End Select


            '******************************************************************************
            'PAYEES
            '*********************************************************************************

            If ErrorFlag > 0 Then
                dtError.Rows.Add(newdr)
            Else
                'If the payee was not found then insert it.
                If lngPayeeID.HasValue = False Then
                    ' The payee is inserted only when the lookup found none. The seed value is
                    ' False for form "5" and True for the other forms. logID ties the new payee to
                    ' this import.
                    If newPayeeAdapter.Connection.State <> ConnectionState.Open Then
                        newPayeeAdapter.Connection.Open()
                    End If

                    Dim boolPayeeSeed As Boolean = True
                    If cmbFormType.SelectedValue = "5" Then
                        boolPayeeSeed = False
                    End If

                    newPayeeAdapter.Insert(EntityID, drP1.Name, drP1.SocialSecurityNo, drP1.PayeeCode, _
                                       drP1.PayeeAddress1, drP1.PayeeAddress2, drP1.PayeeCity, drP1.PayeeState, drP1.PayeeZipCode, "", drP1.TypeOfBusiness, _
                                       0, 0, boolPayeeSeed, 0, 0, True, logID, Date.Now)

                    ' Read straight after the insert on the shared connection, so lngPayeeID holds
                    ' the new payee's identity for the account and form inserts that follow.
                    Dim trnsCmd As New OleDbCommand("SELECT @@IDENTITY", newPayeeAdapter.Connection)
                    lngPayeeID = trnsCmd.ExecuteScalar
                End If

                'No existing account found then insert the new account.
                If intAcctID.HasValue = False And (drP1.BankAccountNumber.Length > 0) Then
                    If newAcctAdapter.Connection.State <> ConnectionState.Open Then
                        newAcctAdapter.Connection.Open()
                    End If

                    newAcctAdapter.Insert(lngPayeeID, drP1.BankAccountNumber, Nothing)

                    Dim trnsAcctIDCmd As New OleDbCommand("SELECT @@IDENTITY", newAcctAdapter.Connection)
                    intAcctID = trnsAcctIDCmd.ExecuteScalar

                End If

                'initialize flags.
                Dim line8A As Boolean = False
                Dim line8B As Boolean = False
                Dim line8C As Boolean = False
                Dim line8D As Boolean = False

                Dim line9A As Boolean = False
                Dim line9B As Boolean = False
                Dim line9C As Boolean = False
                Dim line9D As Boolean = False

                ' Unlike the validation step above, each character sets its own flag, and
                ' characters other than A to D are ignored. For example, "ac" sets line8A and
                ' line8C.
                For Each c As Char In drP1.F4806Line8
                    Select Case Char.ToUpper(c)
                        Case "A"
                            line8A = True
                        Case "B"
                            line8B = True
                        Case "C"
                            line8C = True
                        Case "D"
                            line8D = True
                    End Select
                Next

                For Each c As Char In drP1.F4806Line9
                    Select Case Char.ToUpper(c)
                        Case "A"
                            line9A = True
                        Case "B"
                            line9B = True
                        Case "C"
                            line9C = True
                        Case "D"
                            line9D = True
                    End Select
                Next

                'make the accounts id = 0 when there is no account.
                If intAcctID.HasValue = False Then
                    ' A row without an account passes 0 as its account ID, both to the duplicate
                    ' lookup and to the form record insert.
                    intAcctID = 0
                End If


                ' A record with the same form type, payee and account counts as a duplicate. The
                ' payee and account inserts above have already run by this point.
                Dim duplicate_flag As Integer? = newF4806XAdapter.GetF4806XID(cmbFormType.SelectedValue, lngPayeeID, intAcctID)

                If duplicate_flag Is Nothing Then

                    newF4806XAdapter.Insert(EntityID, cmbFormType.SelectedValue, lngPayeeID,
                                            drP1.F4806Paid01, drP1.F4806Paid02, drP1.F4806Paid03, drP1.F4806Paid04,
                                            drP1.F4806Paid05, drP1.F4806Paid06, drP1.F4806Paid07, drP1.F4806Paid08,
                                            drP1.F4806Paid09, drP1.F4806Paid10, drP1.F4806Paid11,
                                            drP1.F4806With01, drP1.F4806With02, drP1.F4806With03, drP1.F4806With04,
                                            drP1.F4806With05, drP1.F4806With06,
                                            drP1.F4806With07, drP1.F4806With08, drP1.F4806With09, drP1.F4806With10, drP1.F4806With11,
                                            line8A, line8B, line8C, line8D, line9A, line9B, line9C, line9D, intAcctID,
                                            "", False, Nothing, False, False, logID, "", False)

                    ' Only inserted form records are counted. This count is written to the log and
                    ' shown in the final message.
                    importCount += 1
                Else
                    ' A duplicate row goes to the error table with DuplicateFlag set and carries
                    ' no field flags.
                    newdr.DuplicateFlag = True
                    dtError.Rows.Add(newdr)
                End If

            End If


            lineNumber += 1
        Next

        mybar.Close()

        'update log
        objLogTableAdapter.Update(strCode, importCount, Date.Now, logID)
        objLogTableAdapter = Nothing

        'Display a success message.
        MsgBox(String.Format("Finish importing {0} of {1} records.", importCount, importData.Rows.Count),
                      MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

        ' The report is built only when at least one row failed, which also keeps CopyToDataTable
        ' from running on an empty source, where it would throw.
        If dtError.Rows.Count > 0 Then
            MsgBox(GetTextLanguage("Errors were found during import. Please reffer to the following report and verify your information.",
                                   "Hubo errores en la importacion. Refierase al siguiente reporte para verificar la información."),
                                   MsgBoxStyle.Critical,
                                   My.Settings.MsgBoxTitle)

            Dim rpt As New rptImportError
            Dim dtCommands As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            dtCommands.Connection = Connection

            ' An empty company lookup is replaced with "", so the report parameter always gets a
            ' string.
            Dim company As String = dtCommands.GetCompanyName(EntityID)
            'If column is null then use an empty string.
            If company Is Nothing Then
                company = ""
            End If

            'Load report data.
            rpt.SetDataSource(dtError.CopyToDataTable)
            rpt.SetParameterValue(0, company)

            ' Turns the selected form back into its letter for the report. This is the reverse of
            ' the mapping applied to each row's withholding type.
            Select Case cmbFormType.SelectedValue
                Case "2"
                    rpt.SetParameterValue(1, "A")
                Case "3"
                    rpt.SetParameterValue(1, "B")
                Case "5"
                    rpt.SetParameterValue(1, "C")
                Case "X"
                    rpt.SetParameterValue(1, "D")
            End Select

            Dim previewForm As New ReportPreview(rpt, "Import Errors")
            previewForm.ShowDialog()

        End If

        ' Reloads the entity's data so the grid and the IEL record count include the newly
        ' inserted rows.
        LoadData(EntityID)

    End Sub

    ''' <summary>An amount of the import rounded to 2 decimals by RoundBehaviorINFO (10.005 gives 10.00 or
    ''' 10.01); text that is no number is returned as it is.</summary>
    Private Function RoundAmount(ByVal amount As String) As String
        Dim value As Decimal
        ' Returning unparsable text unchanged lets the caller's TryParse checks flag that field
        ' and set it to 0.
        If Not Decimal.TryParse(amount, value) Then Return amount
        Return New VALRENO.Utilities.Functions().Round(My.Settings.RoundBehaviorINFO, value, 2)
    End Function

End Class
