''' <summary>
''' Transfer from accounting: the saved queries qryF4806A_Transfer to qryF4806D_Transfer total
''' each payee's payments and withholdings per bank account and form line; each total becomes a
''' return of type "2", "3", "5" or "X", replacing the entity's returns of that type not yet
''' filed. dateFrom and dateTo are kept for the callers; the queries total the whole year.
''' </summary>
Module modTransferToReturn

    ''' <summary>
    ''' Transfers all four form types, A to D.
    ''' </summary>
    Public Function FillReturn(ByVal TaxReturn As Object, ByVal EntityID As Integer, ByVal dateFrom As String, ByVal dateTo As String) As Boolean
        Return FillReturn(TaxReturn, EntityID, dateFrom, dateTo, True, True, True, True)
    End Function

    ''' <summary>
    ''' Types run in the order A, B, C, D, and an exception stops the ones after it while the types
    ''' already replaced stay replaced. GetReturnFile sits outside the Try, so its failures reach
    ''' the caller and not ErrorHandler.
    ''' </summary>
    Public Function FillReturn(ByVal TaxReturn As Object, ByVal EntityID As Integer, ByVal dateFrom As String, ByVal dateTo As String, ByVal F4806A As Boolean, ByVal F4806B As Boolean, ByVal F4806C As Boolean, ByVal F4806D As Boolean) As Boolean
        Dim Connection As OleDb.OleDbConnection = Nothing
        Dim ent As Integer
        GetReturnFile(TaxReturn, Connection, ent)
        Try
            If F4806A Then TransferType(Connection, EntityID, "A", "2")
            If F4806B Then TransferType(Connection, EntityID, "B", "3")
            If F4806C Then TransferType(Connection, EntityID, "C", "5")
            If F4806D Then TransferType(Connection, EntityID, "D", "X")
        Catch ex As Exception
            ErrorHandler(ex)
            Return False
        End Try
        Return True
    End Function

    Private Sub TransferType(ByVal Connection As OleDb.OleDbConnection, ByVal EntityID As Integer, ByVal Letter As String, ByVal F4806XType As String)
        Dim totals As New DataTable
        ' Letter picks which saved query is read. The totals are fetched before the delete below,
        ' so a failing query leaves that type's existing rows untouched.
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM qryF4806" & Letter & "_Transfer WHERE EntityID = ?", Connection)
        da.SelectCommand.Parameters.Add(New OleDb.OleDbParameter("EntityID", EntityID))
        da.Fill(totals)

        ' Only unfiled rows are removed. A payee whose earlier row of this type has EFiled set
        ' keeps that row and gets a second one from the insert below.
        Dim delete As New OleDb.OleDbCommand("DELETE FROM tblF4806X WHERE EntityID = ? AND F4806XType = ? AND EFiled = False", Connection)
        delete.Parameters.Add(New OleDb.OleDbParameter("EntityID", EntityID))
        delete.Parameters.Add(New OleDb.OleDbParameter("F4806XType", F4806XType))
        ' The connection is opened only if it was closed and is returned to its earlier state, so
        ' a caller's open connection stays open.
        Dim wasOpen As Boolean = Connection.State = ConnectionState.Open
        If Not wasOpen Then Connection.Open()
        Try
            delete.ExecuteNonQuery()
        Finally
            If Not wasOpen Then Connection.Close()
        End Try

        Dim ta As New dsClientDataTableAdapters.tblF4806XTableAdapter
        ta.Connection = Connection
        For Each dr As DataRow In totals.Rows
            ' A missing column or a DBNull value gives 0. A query without F4806With11, for
            ' example, stores 0 on that line.
            Dim v = Function(name As String) As Decimal
                        If Not totals.Columns.Contains(name) OrElse IsDBNull(dr(name)) Then Return 0
                        Return CDec(dr(name))
                    End Function
            ' Arguments are positional and must follow the adapter's Insert order. A DBNull AcctID
            ' is passed as Nothing.
            ta.Insert(EntityID, F4806XType, dr("PayeeID"), v("F4806Paid01"), v("F4806Paid02"), v("F4806Paid03"), v("F4806Paid04"), v("F4806Paid05"), v("F4806Paid06"), v("F4806Paid07"), v("F4806Paid08"), v("F4806Paid09"), v("F4806Paid10"), v("F4806Paid11"), _
                      v("F4806With01"), v("F4806With02"), v("F4806With03"), v("F4806With04"), v("F4806With05"), v("F4806With06"), v("F4806With07"), v("F4806With08"), v("F4806With09"), v("F4806With10"), v("F4806With11"), _
                      False, False, False, False, False, False, False, False, If(IsDBNull(dr("AcctID")), Nothing, dr("AcctID")), "", False, Nothing, False, False, Nothing, "", False)
        Next
    End Sub

End Module
