Imports System.Data.OleDb

Partial Public Class NavigationControl

    ''' <summary>
    ''' Makes one 480.7D per imported row (Excel sheet or fixed-width text): the payee is found by
    ''' SSN among the entity's payees or added, then the form row is written with its ten lines.
    ''' Rows that fail the payee or amount checks are left out and listed in the error report. Under
    ''' IEL the import is refused when it would pass the 249-form cap.
    ''' </summary>
    Private Sub ProcessImportData(ByVal importData As dsImport.F4807DImportLayoutDataTable, ByVal Source As ImportSourceEnum)
        ' The cap counts only originals (OrigAmend = 1) in the loaded grid table, and it counts
        ' every import row, including rows that will later fail their checks. With 240 existing
        ' forms and 10 rows, 250 > 249, so nothing is imported.
        Dim recordCount As Integer = DsClientData.tblF4807DGridView.Where(Function(item) item.OrigAmend = 1).Count
        If MyHostType = ReturnType.IEL AndAlso recordCount + importData.Count > MAX_RECORDS Then
            MsgBox("Usted ha llegado al máximo de 249 records permitidos.", MsgBoxStyle.Critical, "Aviso al Usuario")
            Exit Sub
        End If

        Dim errors As New dsImport.tblImportErrorDataTable
        Dim ds As New dsClientData
        Dim taPayees As New dsClientDataTableAdapters.tblPayeesTableAdapter
        Dim taF4807D As New dsClientDataTableAdapters.tblF4807DTableAdapter
        taPayees.Connection = Connection
        taF4807D.Connection = Connection
        ' The connection is opened only if it was closed, and the Finally block closes it only in
        ' that case. A connection the caller already had open stays open.
        Dim wasClosed As Boolean = Connection.State <> ConnectionState.Open
        If wasClosed Then Connection.Open()
        Dim ProgDialog As New VALRENO.Utilities.ProgressBar("Importing F480.7D", 0, importData.Count + 1, 1)
        ProgDialog.Show()
        Dim logID As Integer
        Dim importCount As Integer = 0
        Try
            ' The batch's log row comes first so its ImportID can stamp the payees it adds.
            Dim logCmd As New OleDbCommand("INSERT INTO tblImportLog (ImportType, ImportCount, ImportDateTime) VALUES (?, 0, ?)", Connection)
            logCmd.Parameters.AddWithValue("ImportType", "480.7D")
            logCmd.Parameters.AddWithValue("ImportDateTime", Now)
            logCmd.ExecuteNonQuery()
            ' SELECT @@IDENTITY returns the last identity generated on this connection. For that
            ' reason the connection stays open for the whole batch, and the query runs straight
            ' after the insert it belongs to.
            logID = CInt(New OleDbCommand("SELECT @@IDENTITY", Connection).ExecuteScalar())
            For Each row As dsImport.F4807DImportLayoutRow In importData
                ProgDialog.IncreaseProgress()
                ' Dashes are removed, so "123-45-6789" is validated, looked up and stored as
                ' "123456789". The zip code gets the same treatment.
                Dim ssn As String = Field(row, "SocialSecurityNo").Replace("-", "")
                Dim zip As String = Field(row, "PayeeZipCode").Replace("-", "")
                ' An error row is prepared for every import row, but it is added to errors only
                ' when some check fails.
                Dim err As dsImport.tblImportErrorRow = errors.NewtblImportErrorRow
                err.SocialSecurityNo = ssn
                Dim bad As Boolean = False
                If Not ValidSocialSecurityNo(ssn, Nothing) Then err.SocialSecurityNoFlag = True : bad = True
                If Not ValidName(Field(row, "Name")) Then err.NameFlag = True : bad = True
                ' A failure on either address line sets the same PayeeAddress1Flag.
                If Not ValidAddress(Field(row, "PayeeAddress1"), 2) Or Not ValidAddress(Field(row, "PayeeAddress2"), 2, True) Then err.PayeeAddress1Flag = True : bad = True
                If Not ValidCity(Field(row, "PayeeCity"), 2) Then err.PayeeCityFlag = True : bad = True
                If Not ValidState(Field(row, "PayeeState")) Then err.PayeeStateFlag = True : bad = True
                ' Only the first five characters are validated. A nine-digit zip passes on its
                ' first five, while the full value is stored on the payee.
                If Not ValidZipCode(Strings.Left(zip, 5)) Then err.PayeeZipCodeFlag = True : bad = True
                ' Each of the ten lines has a Tot and an Int amount. An empty amount is allowed;
                ' any other value must parse as a Decimal that is zero or more. For i = 3 and
                ' "Int", the column is "Line03Int", and a value of "-5" sets Line03Flag and
                ' InterestFlag.
                For i As Integer = 1 To 10
                    For Each part As String In New String() {"Tot", "Int"}
                        Dim v As String = Field(row, String.Format("Line{0:00}{1}", i, part))
                        Dim d As Decimal
                        If v <> "" AndAlso (Not Decimal.TryParse(v, d) OrElse d < 0) Then
                            err(String.Format("Line{0:00}Flag", i)) = True
                            err(If(part = "Tot", "TotalAmtFlag", "InterestFlag")) = True
                            bad = True
                        End If
                    Next
                Next
                ' A failing row is reported and skipped before any payee or form is written, so it
                ' leaves no partial data.
                If bad Then
                    errors.Rows.Add(err)
                    Continue For
                End If

                Dim payeeID As Integer
                ' A payee with this SSN under the same EntityID is reused as it stands. The row's
                ' name and address do not change it.
                If taPayees.CheckIfSSNExists(ssn, 0, EntityID) Then
                    payeeID = taPayees.GetPayeeID(EntityID, ssn)
                Else
                    Dim payee As dsClientData.tblPayeesRow = ds.tblPayees.NewtblPayeesRow
                    payee.EntityID = EntityID
                    payee.Name = Field(row, "Name")
                    payee.SocialSecurityNo = ssn
                    payee.PayeeCode = Field(row, "PayeeCode")
                    payee.PayeeAddress1 = Field(row, "PayeeAddress1")
                    payee.PayeeAddress2 = Field(row, "PayeeAddress2")
                    payee.PayeeCity = Field(row, "PayeeCity")
                    payee.PayeeState = Field(row, "PayeeState")
                    payee.PayeeZip = zip
                    payee.TypeOfBusiness = Val(Field(row, "TBusiness"))
                    payee.TypeOfWithholding = Val(Field(row, "TypeOfWithholding"))
                    payee.TypeOfEntity = 0
                    payee.Residency = 0
                    payee.Citizenship = 0
                    payee.Engaged = False
                    payee.PayeeActive = True
                    payee.CreatedDateTime = Now
                    payee.ImportID = logID
                    ds.tblPayees.AddtblPayeesRow(payee)
                    ' Update writes only the rows added since the last update. The identity query
                    ' must follow at once to return this payee's ID.
                    taPayees.Update(ds.tblPayees)
                    payeeID = CInt(New OleDbCommand("SELECT @@IDENTITY", Connection).ExecuteScalar())
                End If

                Dim form As dsClientData.tblF4807DRow = ds.tblF4807D.NewtblF4807DRow
                form.EntityID = EntityID
                form.PayeeID = payeeID
                form.CustomerNo = Field(row, "CustomerNo")
                For i As Integer = 1 To 10
                    Dim n As String = String.Format("Line{0:00}", i)
                    form(n & "Acc") = Field(row, n & "Acc")
                    ' Val turns an empty amount into 0. Non-empty amounts have already been
                    ' checked above.
                    form(n & "Tot") = Val(Field(row, n & "Tot"))
                    form(n & "Int") = Val(Field(row, n & "Int"))
                Next
                form.EFiled = False
                form.F4807DDup = False
                ds.tblF4807D.AddtblF4807DRow(form)
                taF4807D.Update(ds.tblF4807D)
                ' Only forms actually written are counted. This total replaces the 0 stored on the
                ' log row.
                importCount += 1
            Next
            Dim countCmd As New OleDbCommand("UPDATE tblImportLog SET ImportCount = ? WHERE ImportID = ?", Connection)
            countCmd.Parameters.AddWithValue("ImportCount", importCount)
            countCmd.Parameters.AddWithValue("ImportID", logID)
            countCmd.ExecuteNonQuery()
        Catch ex As Exception
            ' An exception ends the batch. Rows already written stay, and the log row keeps
            ' ImportCount 0.
            MyErrorHandler(ex)
        Finally
            ProgDialog.Close()
            If wasClosed Then Connection.Close()
        End Try

        ' The error report still appears when an exception cut the batch short. It lists the rows
        ' that failed before that point.
        If errors.Rows.Count > 0 Then
            Dim rpt As New rptImportError
            rpt.SetDataSource(errors.CopyToDataTable)
            rpt.SetParameterValue(0, "")
            Dim rptView As New VALRENO.Utilities.ReportPreview(rpt, "F480.7D")
            rptView.ShowDialog()
        End If
        ' The grid is reloaded, so the new forms and the cap count include this import.
        LoadData()
    End Sub

    ''' <summary>A layout cell as trimmed text ("" for an empty cell).</summary>
    Private Shared Function Field(ByVal row As DataRow, ByVal column As String) As String
        ' A null cell becomes "". Text is trimmed, so a fixed-width field made only of spaces also
        ' comes back as "".
        If row.IsNull(column) Then Return ""
        Return CStr(row(column)).Trim
    End Function

End Class
