Imports System.Data.OleDb
Imports VALRENO.Utilities

Partial Public Class NavigationControl

    ''' <summary>
    ''' Validates each imported row. A valid row whose SSN is not yet a payee of this entity adds the
    ''' payee (tagged with the log ID), its bank account when one is given, and one 480.7C; a row of
    ''' a known SSN goes to frmImportMatchEmployees, and failing rows to the error report.
    ''' </summary>
    Private Sub ProcessImportData(ByVal importData As dsImport.F4807CImportLayoutDataTable, ByVal Source As ImportSourceEnum)
        ' The cap counts existing originals plus every incoming row.
        If MyHostType = ReturnType.IEL AndAlso (Me.DsClientData.tblF4807CGridView.Select("OrigAmend = 1").Length + importData.Count) > MAX_RECORDS Then
            MsgBox("Usted ha llegado al máximo de 249 records permitidos.", MsgBoxStyle.Critical, "Aviso al Usuario")
            Exit Sub
        End If

        ' dtError collects one flagged row per failing line for the report. dtDuplicates collects
        ' valid rows whose SSN already belongs to a payee of this entity.
        Dim dtError As New dsImport.tblImportErrorDataTable
        Dim dtDuplicates As New dsImport.F4807CImportLayoutDataTable
        Dim payeeAdapter As New dsClientDataTableAdapters.tblPayeesTableAdapter
        Dim formAdapter As New dsClientDataTableAdapters.tblF4807CTableAdapter
        Dim acctAdapter As New dsClientDataTableAdapters.tblPayeesAcctsTableAdapter
        ' All three adapters and every command share one connection, so each SELECT @@IDENTITY
        ' returns the ID from the insert just made on that connection.
        payeeAdapter.Connection = Me.Connection
        formAdapter.Connection = Me.Connection
        acctAdapter.Connection = Me.Connection
        ' The connection is opened here when needed and is left open when the method ends.
        If Me.Connection.State <> ConnectionState.Open Then Me.Connection.Open()

        ' The log row is written first so its ID can tag every payee of this run; the count follows.
        Dim cmd As New OleDbCommand("INSERT INTO tblImportLog (ImportType, ImportCount, ImportDateTime) VALUES (?, 0, ?)", Me.Connection)
        ' OleDb binds the ? placeholders by position, so these parameters must be added in the
        ' column order of the INSERT.
        cmd.Parameters.AddWithValue("ImportType", "480.7C")
        cmd.Parameters.AddWithValue("ImportDateTime", Date.Now)
        cmd.ExecuteNonQuery()
        Dim logID As Integer = CInt(New OleDbCommand("SELECT @@IDENTITY", Me.Connection).ExecuteScalar())
        Dim importCount As Integer = 0
        Dim lineNumber As Integer = 0

        ' The bar advances once per input row, whether that row is inserted, skipped or rejected.
        Dim mybar As New VALRENO.Utilities.ProgressBar("Import 480.7C", 0, 100, 1)
        mybar.progressMax = importData.Rows.Count
        mybar.Show()
        For Each dr As dsImport.F4807CImportLayoutRow In importData.Rows
            mybar.IncreaseProgress()
            lineNumber += 1
            ' The layout's column defaults are the designer's quoted empty strings ('' and "").
            For Each col As DataColumn In importData.Columns
                ' After this loop every column holds trimmed text and never null, so the checks
                ' below can compare with "".
                Dim value As String = If(dr.IsNull(col), "", dr(col).ToString.Trim)
                dr(col) = If(value = "''" OrElse value = """""", "", value)
            Next
            Dim err As dsImport.tblImportErrorRow = dtError.NewtblImportErrorRow
            ' Excel's first row holds the column names.
            err.LineNumber = CShort(If(Source = ImportSourceEnum.Excel, lineNumber + 1, lineNumber))
            err.SocialSecurityNo = dr.SocialSecurityNo
            ' Each check runs independently, so a row with several bad fields gets every flag set
            ' in one pass.
            Dim errors As Integer = 0
            Dim msg As String = ""
            If Not modValidations.ValidSocialSecurityNo(dr.SocialSecurityNo, msg) Then err.SocialSecurityNoFlag = True : errors += 1
            If Not modValidations.ValidName(dr.Name) Then err.NameFlag = True : errors += 1
            If Not modValidations.ValidAddress(dr.PayeeAddress1, 2) Then err.PayeeAddress1Flag = True : errors += 1
            If Not modValidations.ValidAddress(dr.PayeeAddress2, 2, True) Then err.PayeeAddress2Flag = True : errors += 1
            If Not modValidations.ValidCity(dr.PayeeCity, 2) Then err.PayeeCityFlag = True : errors += 1
            If Not modValidations.ValidState(dr.PayeeState) Then err.PayeeStateFlag = True : errors += 1
            If Not modValidations.ValidZipCode(dr.PayeeZipCode) Then err.PayeeZipCodeFlag = True : errors += 1
            If modValidations.GetoptFormDist(dr.TypeOfFormDist) = 0 Then err.optFormDistFlag = True : errors += 1
            If modValidations.GetoptPlan(dr.TypeOfPlan) = 0 Then err.optPlanFlag = True : errors += 1
            ' The length test comes first, so "AB" is rejected even though the letter list
            ' contains it. Lowercase "c" passes and is stored as "C" further down.
            If dr.DistributionCode.Length <> 1 OrElse Not "ABCDEFGHIJKL".Contains(dr.DistributionCode.ToUpper) Then err.DistributionCodeFlag = True : errors += 1
            ' A blank TypeOfBusiness becomes "0", so it passes the numeric check and is inserted
            ' as 0.
            If dr.TypeOfBusiness = "" Then dr.TypeOfBusiness = "0"
            If Not IsNumeric(dr.TypeOfBusiness) Then err.TypeOfBusinessFlag = True : errors += 1
            ' Each of these 18 names must be a column of the layout, and each name plus "Flag"
            ' must be a column of the error table.
            For Each amount As String In New String() {"Paid1", "Paid2", "Paid3", "Paid4", "Paid5", "Paid6", "Paid7", "Paid8", "Paid9", "Paid10", "Paid11", "Paid12", "Paid13", "Paid14", "Paid15A", "Paid15B", "Paid15C", "Paid15D"}
                ' Blank amounts are written back as "0", so CDec at the insert never meets an
                ' empty string.
                If dr(amount) = "" Then dr(amount) = "0"
                Dim value As Decimal
                ' Negative or unparsable amounts are flagged, for example "-5" or "12a". TryParse
                ' uses the current culture.
                If Not Decimal.TryParse(dr(amount), value) OrElse value < 0 Then
                    err(amount & "Flag") = True
                    errors += 1
                End If
            Next
            ' A flagged row is neither inserted nor checked for duplicates.
            If errors > 0 Then
                dtError.AddtblImportErrorRow(err)
                Continue For
            End If
            dr.DistributionCode = dr.DistributionCode.ToUpper
            ' A zip such as "00901-1234" is stored as "009011234".
            dr.PayeeZipCode = dr.PayeeZipCode.Replace("-", "")
            ' Payees are inserted as the loop runs. A second row with the same SSN in one file
            ' therefore finds the first row's payee and goes to dtDuplicates.
            If payeeAdapter.GetPayeeID(Me.EntityID, dr.SocialSecurityNo).HasValue Then
                dtDuplicates.ImportRow(dr)
                Continue For
            End If

            ' There are 13 placeholders, matching the 13 values added below. PayeeActive gets -1,
            ' which is Jet's True.
            cmd = New OleDbCommand("INSERT INTO tblPayees (EntityID, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, PayeePhone, TypeOfBusiness, TypeOfWithholding, TypeOfEntity, Engaged, Residency, Citizenship, PayeeActive, ImportID, CreatedDateTime) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, '', ?, 0, 0, ?, 0, 0, -1, ?, ?)", Me.Connection)
            ' Engaged is True only when the SSN text is exactly 9 characters long.
            For Each v As Object In New Object() {Me.EntityID, dr.Name, dr.SocialSecurityNo, dr.PayeeCode, dr.PayeeAddress1, dr.PayeeAddress2, dr.PayeeCity, dr.PayeeState, dr.PayeeZipCode, CInt(dr.TypeOfBusiness), dr.SocialSecurityNo.Length = 9, logID, Date.Now}
                cmd.Parameters.AddWithValue("p" & cmd.Parameters.Count, v)
            Next
            cmd.ExecuteNonQuery()
            Dim payeeID As Integer = CInt(New OleDbCommand("SELECT @@IDENTITY", Me.Connection).ExecuteScalar())
            ' acctID stays 0 when the row has no bank account, and that 0 goes into the form
            ' insert.
            Dim acctID As Integer = 0
            If dr.BankAccountNumber <> "" Then
                cmd = New OleDbCommand("INSERT INTO tblPayeesAccts (PayeeID, AcctNumber, AcctDesc) VALUES (?, ?, '')", Me.Connection)
                cmd.Parameters.AddWithValue("PayeeID", payeeID)
                cmd.Parameters.AddWithValue("AcctNumber", dr.BankAccountNumber)
                cmd.ExecuteNonQuery()
                acctID = CInt(New OleDbCommand("SELECT @@IDENTITY", Me.Connection).ExecuteScalar())
            End If
            ' Line 15E (and with it Line 12) is the sum of 15A-15D, as the editor computes it.
            Dim paid15E As Decimal = CDec(dr.Paid15A) + CDec(dr.Paid15B) + CDec(dr.Paid15C) + CDec(dr.Paid15D)
            formAdapter.Insert(Me.EntityID, payeeID, False, False, modValidations.GetoptFormDist(dr.TypeOfFormDist), modValidations.GetoptPlan(dr.TypeOfPlan), _
                CDec(dr.Paid1), CDec(dr.Paid2), CDec(dr.Paid3), CDec(dr.Paid4), CDec(dr.Paid5), CDec(dr.Paid6), CDec(dr.Paid7), CDec(dr.Paid8), CDec(dr.Paid9), CDec(dr.Paid10), CDec(dr.Paid11), paid15E, CDec(dr.Paid13), _
                CDec(dr.Paid14), CDec(dr.Paid15A), CDec(dr.Paid15B), CDec(dr.Paid15C), CDec(dr.Paid15D), paid15E, dr.DistributionCode, acctID, "", False, Nothing, "")
            ' This counts only forms inserted directly in this loop.
            importCount += 1
        Next
        mybar.Close()

        ' The log keeps only the direct inserts, because this update runs before the matching
        ' dialog adds its count.
        cmd = New OleDbCommand("UPDATE tblImportLog SET ImportCount = ? WHERE ImportID = ?", Me.Connection)
        cmd.Parameters.AddWithValue("ImportCount", importCount)
        cmd.Parameters.AddWithValue("ImportID", logID)
        cmd.ExecuteNonQuery()

        If dtDuplicates.Rows.Count > 0 Then
            ' The dialog gets the log ID and the duplicate rows, and the count it reports is added
            ' to the total shown to the user.
            Dim matchForm As New frmImportMatchEmployees(Me.TaxReturn, logID, dtDuplicates)
            matchForm.ShowDialog()
            importCount += matchForm.ImportCount
        End If
        If dtError.Rows.Count > 0 Then
            Dim theReport As New rptImportError
            Dim taBasicInfo As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            taBasicInfo.Connection = Me.Connection
            ' The report binds to a copy of the error rows. Parameter 0 is the company name, or ""
            ' when none is found.
            theReport.SetDataSource(dtError.CopyToDataTable)
            theReport.SetParameterValue(0, If(taBasicInfo.GetCompanyName(Me.EntityID), ""))
            Dim thePreview As New ReportPreview(theReport, "F480.7C")
            thePreview.ShowDialog()
        End If
        MsgBox(GetTextLanguage(importCount & " forms were imported.", importCount & " formas fueron importadas."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        ' The grid reloads after the dialogs close, so it shows both the direct inserts and any
        ' matched forms.
        Me.LoadData()
    End Sub
End Class
