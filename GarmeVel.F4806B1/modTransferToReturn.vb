Imports VALRENO.Utilities

Module modTransferToReturn

    ''' <summary>
    ''' Fills the entity's 480.6B.1 from its 480.6B forms stored (F4806XType "3"): line by line,
    ''' column 1 takes the amounts paid and column 2 the tax withheld; outside IEL column 5 takes
    ''' the withheld amounts too. Returns True once the row is saved; False when there is nothing
    ''' to transfer (the user is told) or on error.
    ''' </summary>
    Public Function TransferFromReturns(ByVal TaxReturn As Object) As Boolean
        ' ReturnConnection and MyEntityID cast TaxReturn by MyHostType and run before the Try, so
        ' an object of the wrong type throws InvalidCastException to the caller instead of
        ' reaching MyErrorHandler.
        Dim cnMain As OleDb.OleDbConnection = ReturnConnection(TaxReturn)
        Dim intEntityID As Integer = MyEntityID(TaxReturn)
        Dim ds As New dsClientData
        Dim taF4806B1 As New dsClientDataTableAdapters.tblF4806B1TableAdapter
        Dim Totals As New DataTable
        Dim daTransfer As New OleDb.OleDbDataAdapter("SELECT SUM(F4806Paid01) AS F4806Paid01, SUM(F4806Paid02) AS F4806Paid02, SUM(F4806Paid03) AS F4806Paid03, SUM(F4806Paid04) AS F4806Paid04, SUM(F4806Paid05) AS F4806Paid05, SUM(F4806Paid06) AS F4806Paid06, SUM(F4806Paid07) AS F4806Paid07, SUM(F4806Paid08) AS F4806Paid08, SUM(F4806Paid09) AS F4806Paid09, SUM(F4806Paid10) AS F4806Paid10, SUM(F4806With01) AS F4806With01, SUM(F4806With02) AS F4806With02, SUM(F4806With03) AS F4806With03, SUM(F4806With04) AS F4806With04, SUM(F4806With05) AS F4806With05, SUM(F4806With06) AS F4806With06, SUM(F4806With07) AS F4806With07, SUM(F4806With08) AS F4806With08, SUM(F4806With09) AS F4806With09, SUM(F4806With10) AS F4806With10, COUNT(F4806XID) AS FormsCount " & _
            "FROM qryF4806X_ElectronicFiling WHERE (EntityID = ?) AND (F4806XType = '3')", cnMain)
        ' OleDb parameters are positional; this value fills the only ? mark, while the type filter
        ' '3' is a literal in the text.
        daTransfer.SelectCommand.Parameters.Add(New OleDb.OleDbParameter("EntityID", intEntityID))
        ' The adapter is pointed at the return's own file, so its reads and writes hit the same
        ' database as the totals query.
        taF4806B1.Connection = cnMain
        Try
            ' The existing row is loaded before anything is computed, so a repeated transfer
            ' updates that row rather than adding a second one.
            taF4806B1.Fill(ds.tblF4806B1, intEntityID)
            daTransfer.Fill(Totals)
            ' No matching forms ends the call before any write, so an existing row keeps its old
            ' values.
            If Sum(Totals, "FormsCount") = 0 Then
                MsgBox(GetTextLanguage("There are no returns to transfer.", "No hay planillas para transferir."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                Return False
            End If
            Dim Row As dsClientData.tblF4806B1Row
            ' A new row stays detached until it is added after the values are set; otherwise the
            ' first loaded row is edited in place.
            If ds.tblF4806B1.Rows.Count = 0 Then
                Row = ds.tblF4806B1.NewtblF4806B1Row
                Row.EntityID = intEntityID
            Else
                Row = ds.tblF4806B1(0)
            End If
            With Row
                ' Each total is rounded to 2 decimals with the rounding setting, so 350.5 is
                ' stored as 350.50.
                .F4806B1_C1_L01 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806Paid01"), 2)
                .F4806B1_C1_L02 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806Paid02"), 2)
                .F4806B1_C1_L03 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806Paid03"), 2)
                .F4806B1_C1_L04 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806Paid04"), 2)
                .F4806B1_C1_L05 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806Paid05"), 2)
                .F4806B1_C1_L06 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806Paid06"), 2)
                .F4806B1_C1_L07 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806Paid07"), 2)
                .F4806B1_C1_L08 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806Paid08"), 2)
                .F4806B1_C1_L09 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806Paid09"), 2)
                .F4806B1_C1_L10 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806Paid10"), 2)
                .F4806B1_C2_L01 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806With01"), 2)
                .F4806B1_C2_L02 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806With02"), 2)
                .F4806B1_C2_L03 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806With03"), 2)
                .F4806B1_C2_L04 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806With04"), 2)
                .F4806B1_C2_L05 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806With05"), 2)
                .F4806B1_C2_L06 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806With06"), 2)
                .F4806B1_C2_L07 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806With07"), 2)
                .F4806B1_C2_L08 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806With08"), 2)
                .F4806B1_C2_L09 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806With09"), 2)
                .F4806B1_C2_L10 = Functions.Round(My.Settings.RoundBehavioINFO, Sum(Totals, "F4806With10"), 2)
                ' Column 5 copies the already rounded column 2 values, so both match exactly;
                ' under IEL, column 5 keeps whatever it held before.
                If MyHostType <> ReturnType.IEL Then
                    .F4806B1_C5_L01 = .F4806B1_C2_L01
                    .F4806B1_C5_L02 = .F4806B1_C2_L02
                    .F4806B1_C5_L03 = .F4806B1_C2_L03
                    .F4806B1_C5_L04 = .F4806B1_C2_L04
                    .F4806B1_C5_L05 = .F4806B1_C2_L05
                    .F4806B1_C5_L06 = .F4806B1_C2_L06
                    .F4806B1_C5_L07 = .F4806B1_C2_L07
                    .F4806B1_C5_L08 = .F4806B1_C2_L08
                    .F4806B1_C5_L09 = .F4806B1_C2_L09
                    .F4806B1_C5_L10 = .F4806B1_C2_L10
                End If
            End With
            ' A detached row must be added to the table or Update would not insert it; a loaded
            ' row is already in the table and is saved as modified.
            If Row.RowState = DataRowState.Detached Then ds.tblF4806B1.Rows.Add(Row)
            taF4806B1.Update(ds.tblF4806B1)
            ' The tenth line is saved apart from the table's update, as the form saves it.
            taF4806B1.Fill(ds.tblF4806B1, intEntityID)
            With ds.tblF4806B1(0)
                ' All seven line-10 columns are passed; columns 3, 4, 6 and 7 are sent as read, so
                ' they are written back unchanged. Reading any of them through the typed row
                ' throws if the column is null.
                taF4806B1.Update2(.F4806B1_C1_L10, .F4806B1_C2_L10, .F4806B1_C3_L10, .F4806B1_C4_L10, .F4806B1_C5_L10, .F4806B1_C6_L10, .F4806B1_C7_L10, .F4806B1ID)
            End With
            Return True
        Catch ex As Exception
            ' Every failure inside the Try is shown by the host and reported as False; no
            ' transaction wraps the steps, so a failure after the first Update leaves that save in
            ' place.
            MyErrorHandler(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills the entity's 480.6B.1 from the transactions: the saved query qryF4806B_Detail_Part1
    ''' gives the amounts billed and withheld by caption line (1 to 10: columns 1, 2 and 5), and
    ''' qryF4806B_Detail_Part2 by month (tax paid, withheld and deposited). Lines and months
    ''' without transactions are zeroed. Returns True once saved; False when both are empty or on error.
    ''' </summary>
    Public Function TransferFromTransactions(ByVal TaxReturn As Object) As Boolean
        ' The cast rules are the same as in TransferFromReturns: a mismatched TaxReturn throws
        ' before the Try.
        Dim cnMain As OleDb.OleDbConnection = ReturnConnection(TaxReturn)
        Dim intEntityID As Integer = MyEntityID(TaxReturn)
        Dim ds As New dsClientData
        Dim taF4806B1 As New dsClientDataTableAdapters.tblF4806B1TableAdapter
        Dim Part1 As New DataTable
        Dim Part2 As New DataTable
        taF4806B1.Connection = cnMain
        Try
            taF4806B1.Fill(ds.tblF4806B1, intEntityID)
            ' The dictionary only pairs each saved query name with the table it fills; both names
            ' are literals, and each query gets the same EntityID parameter.
            For Each q As KeyValuePair(Of String, DataTable) In New Dictionary(Of String, DataTable) From {{"qryF4806B_Detail_Part1", Part1}, {"qryF4806B_Detail_Part2", Part2}}
                Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM " & q.Key & " WHERE (EntityID = ?)", cnMain)
                da.SelectCommand.Parameters.Add(New OleDb.OleDbParameter("EntityID", intEntityID))
                da.Fill(q.Value)
            Next
            ' The call stops only when both queries are empty; if just one is empty, the zeroing
            ' below still clears that part of the form.
            If Part1.Rows.Count = 0 And Part2.Rows.Count = 0 Then
                MsgBox(GetTextLanguage("There are no transactions to transfer.", "No hay transacciones para transferir."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                Return False
            End If
            Dim Row As dsClientData.tblF4806B1Row
            If ds.tblF4806B1.Rows.Count = 0 Then
                Row = ds.tblF4806B1.NewtblF4806B1Row
                Row.EntityID = intEntityID
            Else
                Row = ds.tblF4806B1(0)
            End If
            With Row
                ' Every line and month this transfer writes is zeroed first, so values from an
                ' earlier transfer do not survive where transactions no longer exist; columns 3,
                ' 4, 6 and 7 are not touched.
                .F4806B1_C1_L01 = 0D
                .F4806B1_C1_L02 = 0D
                .F4806B1_C1_L03 = 0D
                .F4806B1_C1_L04 = 0D
                .F4806B1_C1_L05 = 0D
                .F4806B1_C1_L06 = 0D
                .F4806B1_C1_L07 = 0D
                .F4806B1_C1_L08 = 0D
                .F4806B1_C1_L09 = 0D
                .F4806B1_C1_L10 = 0D
                .F4806B1_C2_L01 = 0D
                .F4806B1_C2_L02 = 0D
                .F4806B1_C2_L03 = 0D
                .F4806B1_C2_L04 = 0D
                .F4806B1_C2_L05 = 0D
                .F4806B1_C2_L06 = 0D
                .F4806B1_C2_L07 = 0D
                .F4806B1_C2_L08 = 0D
                .F4806B1_C2_L09 = 0D
                .F4806B1_C2_L10 = 0D
                .F4806B1_C5_L01 = 0D
                .F4806B1_C5_L02 = 0D
                .F4806B1_C5_L03 = 0D
                .F4806B1_C5_L04 = 0D
                .F4806B1_C5_L05 = 0D
                .F4806B1_C5_L06 = 0D
                .F4806B1_C5_L07 = 0D
                .F4806B1_C5_L08 = 0D
                .F4806B1_C5_L09 = 0D
                .F4806B1_C5_L10 = 0D
                .TaxPaid01 = 0D
                .TaxPaid02 = 0D
                .TaxPaid03 = 0D
                .TaxPaid04 = 0D
                .TaxPaid05 = 0D
                .TaxPaid06 = 0D
                .TaxPaid07 = 0D
                .TaxPaid08 = 0D
                .TaxPaid09 = 0D
                .TaxPaid10 = 0D
                .TaxPaid11 = 0D
                .TaxPaid12 = 0D
                .TaxWith01 = 0D
                .TaxWith02 = 0D
                .TaxWith03 = 0D
                .TaxWith04 = 0D
                .TaxWith05 = 0D
                .TaxWith06 = 0D
                .TaxWith07 = 0D
                .TaxWith08 = 0D
                .TaxWith09 = 0D
                .TaxWith10 = 0D
                .TaxWith11 = 0D
                .TaxWith12 = 0D
                .TaxDep01 = 0D
                .TaxDep02 = 0D
                .TaxDep03 = 0D
                .TaxDep04 = 0D
                .TaxDep05 = 0D
                .TaxDep06 = 0D
                .TaxDep07 = 0D
                .TaxDep08 = 0D
                .TaxDep09 = 0D
                .TaxDep10 = 0D
                .TaxDep11 = 0D
                .TaxDep12 = 0D
            End With
            ' A caption sets its line in columns 1 (billed), 2 and 5 (withheld); a month sets tax
            ' paid (billed), withheld and deposited (withheld). Captions and months out of range are left out.
            For Each Trans As DataRow In Part1.Rows
                ' A null CaptionNumber makes CInt throw, which ends in the Catch with nothing
                ' saved.
                Dim Line As Integer = CInt(Trans("CaptionNumber"))
                ' Captions such as 0 or 11 are skipped, so their amounts appear nowhere on the
                ' form.
                If Line < 1 Or Line > 10 Then Continue For
                ' The column name is built from the padded number, so caption 7 writes
                ' F4806B1_C1_L07. A caption repeated in two rows is overwritten by the later row,
                ' not added to.
                Row("F4806B1_C1_L" & Line.ToString("00")) = Functions.Round(My.Settings.RoundBehavioINFO, Amount(Trans, "AmountBilled"), 2)
                Row("F4806B1_C2_L" & Line.ToString("00")) = Functions.Round(My.Settings.RoundBehavioINFO, Amount(Trans, "AmountWithheld"), 2)
                Row("F4806B1_C5_L" & Line.ToString("00")) = Functions.Round(My.Settings.RoundBehavioINFO, Amount(Trans, "AmountWithheld"), 2)
            Next
            For Each Trans As DataRow In Part2.Rows
                ' A null TransMonth throws the same way. Month 3 writes TaxPaid03, TaxWith03 and
                ' TaxDep03, and a repeated month keeps only its last row.
                Dim Month As Integer = CInt(Trans("TransMonth"))
                If Month < 1 Or Month > 12 Then Continue For
                Row("TaxPaid" & Month.ToString("00")) = Functions.Round(My.Settings.RoundBehavioINFO, Amount(Trans, "AmountBilled"), 2)
                Row("TaxWith" & Month.ToString("00")) = Functions.Round(My.Settings.RoundBehavioINFO, Amount(Trans, "AmountWithheld"), 2)
                Row("TaxDep" & Month.ToString("00")) = Functions.Round(My.Settings.RoundBehavioINFO, Amount(Trans, "AmountWithheld"), 2)
            Next
            With Row
                ' The totals are summed after both loops from the rounded monthly values. Withheld
                ' amounts of 10.25 in January and 4.75 in March give TaxWithTotal 15.00.
                .TaxPaidTotal = .TaxPaid01 + .TaxPaid02 + .TaxPaid03 + .TaxPaid04 + .TaxPaid05 + .TaxPaid06 + .TaxPaid07 + .TaxPaid08 + .TaxPaid09 + .TaxPaid10 + .TaxPaid11 + .TaxPaid12
                .TaxWithTotal = .TaxWith01 + .TaxWith02 + .TaxWith03 + .TaxWith04 + .TaxWith05 + .TaxWith06 + .TaxWith07 + .TaxWith08 + .TaxWith09 + .TaxWith10 + .TaxWith11 + .TaxWith12
                ' Each TaxDep month was set from the same withheld amount as TaxWith, so the
                ' deposited total equals the withheld total.
                .TaxDepTotal = .TaxWithTotal
            End With
            If Row.RowState = DataRowState.Detached Then ds.tblF4806B1.Rows.Add(Row)
            taF4806B1.Update(ds.tblF4806B1)
            taF4806B1.Fill(ds.tblF4806B1, intEntityID)
            With ds.tblF4806B1(0)
                taF4806B1.Update2(.F4806B1_C1_L10, .F4806B1_C2_L10, .F4806B1_C3_L10, .F4806B1_C4_L10, .F4806B1_C5_L10, .F4806B1_C6_L10, .F4806B1_C7_L10, .F4806B1ID)
            End With
            Return True
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A null amount reads as 0, so a caption with a billed amount but a null withheld amount still
    ''' sets its columns 2 and 5 to 0. A value CDec cannot convert throws.
    ''' </summary>
    Private Function Amount(ByVal Trans As DataRow, ByVal Column As String) As Decimal
        If IsDBNull(Trans(Column)) Then Return 0D
        Return CDec(Trans(Column))
    End Function

    ''' <summary>The connection of the return the host handed over, by host type.</summary>
    Private Function ReturnConnection(ByVal TaxReturn As Object) As OleDb.OleDbConnection
        ' ANNUAL uses AnnualTaxReturn and PARENT uses InformativeTaxReturn; any other host type,
        ' including IEL, is cast to IELTaxReturn.
        If MyHostType = ReturnType.ANNUAL Then
            Return CType(TaxReturn, AnnualTaxReturn).FileConnection
        ElseIf MyHostType = ReturnType.PARENT Then
            Return CType(TaxReturn, InformativeTaxReturn).FileConnection
        Else
            Return CType(TaxReturn, IELTaxReturn).FileConnection
        End If
    End Function

    ''' <summary>A column of the one-row sum, 0 when the sum is empty.</summary>
    Private Function Sum(ByVal Totals As DataTable, ByVal Column As String) As Decimal
        ' This covers both a table with no rows and the null that SUM returns when no form
        ' matched.
        If Totals.Rows.Count = 0 OrElse IsDBNull(Totals.Rows(0)(Column)) Then Return 0D
        Return CDec(Totals.Rows(0)(Column))
    End Function

End Module
