''' <summary>
''' Hands out control numbers for 480.7C forms from the entity's stored number ranges and writes
''' them back to the database. The constructor takes the connection and entity ID from whichever
''' return type the host runs, and every method then queries through that shared connection.
''' AssignControlNumbers numbers forms that are not yet e-filed and have no number.
''' ReAssignControlNumbers renumbers forms already marked e-filed. Both use up ranges in ControlFrom
''' order and advance each range's ControlMax, while GetSortSettings supplies the ORDER BY list that
''' decides which form receives which number.
''' </summary>
Public Class ControlNumbers
    Dim TaxReturn As Object
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer
    Dim cls As VALRENO.Utilities.Functions
    ''' <summary>
    ''' The host type decides which return class TaxReturn is cast to, and each branch reads the
    ''' same two members. A TaxReturn of any other class makes CType throw InvalidCastException
    ''' here.
    ''' </summary>
    Sub New(ByVal theTaxReturn As Object)
        Me.TaxReturn = theTaxReturn
        If modUtilities.MyHostType = modUtilities.ReturnType.ANNUAL Then
            With CType(TaxReturn, AnnualTaxReturn)
                Me.Connection = .FileConnection
                EntityID = .EntityID
            End With
        ElseIf modUtilities.MyHostType = modUtilities.ReturnType.PARENT Then
            With CType(TaxReturn, InformativeTaxReturn)
                Me.Connection = .FileConnection
                EntityID = .EntityID
            End With
        Else
            With CType(TaxReturn, IELTaxReturn)
                Me.Connection = .FileConnection
                EntityID = .EntityID
            End With
        End If
    End Sub
    ''' <summary>
    ''' Returns True when no form needs a number or when all numbers were saved. Returns False when
    ''' the ranges run short or any step throws; after a throw the error handler is called and
    ''' nothing after the failing step is written.
    ''' </summary>
    Public Function AssignControlNumbers() As Boolean

        Try
            Dim strForm As String = "480.7C"

            Dim daControlNumbers As OleDb.OleDbDataAdapter
            Dim dsFiles As New dsClientData
            Dim param As OleDb.OleDbParameter
            Dim controlNumberCount As Integer = 0
            Dim sortSt As String = strForm
            Dim sortsettings As String = GetSortSettings()
            ' Ranges come back ordered by ControlFrom, so the lowest range is used up before the
            ' next one is touched.
            daControlNumbers = New OleDb.OleDbDataAdapter(("SELECT * FROM tblControlNumbers WHERE ControlForm='" & strForm & "' AND entityID=" & Me.EntityID & "  ORDER BY ControlFrom; "), Me.Connection)
            Dim cmd As New OleDb.OleDbCommand()
            ' OleDb binds ? markers by position, so the parameters must be added in the same order
            ' as the markers: ControlMax first, then the key. Each parameter takes its value from
            ' the row through SourceColumn when Update runs.
            cmd.CommandText = "UPDATE tblControlNumbers SET ControlMax = ? WHERE (ControlFormID = ?);"
            cmd.Connection = Connection
            param = New OleDb.OleDbParameter()
            param.SourceColumn = dsFiles.tblControlNumbers.ControlMaxColumn.ColumnName
            cmd.Parameters.Add(param)
            param = New OleDb.OleDbParameter()
            param.SourceColumn = dsFiles.tblControlNumbers.ControlFormIDColumn.ColumnName
            cmd.Parameters.Add(param)
            daControlNumbers.UpdateCommand = cmd

            'Fill the dataset
            daControlNumbers.Fill(dsFiles.tblControlNumbers)

            Dim daF4807C As OleDb.OleDbDataAdapter
            sortsettings = GetSortSettings()
            ' Only this entity's forms that are not e-filed and have a null or empty ControlNo are
            ' picked. The inner join drops forms with no matching payee, while the left join keeps
            ' forms with no account. The ORDER BY from GetSortSettings decides which form gets
            ' which number.
            daF4807C = New OleDb.OleDbDataAdapter("SELECT tblF4807C.*, tblPayeesAccts.AcctNumber FROM (tblF4807C INNER JOIN tblPayees ON tblF4807C.PayeeID = tblPayees.PayeeID) LEFT JOIN tblPayeesAccts ON tblF4807C.AccountID = tblPayeesAccts.AcctID WHERE tblF4807C.EntityID = " & EntityID & " AND tblF4807C.Efiled = 0 AND (tblF4807C.ControlNo='' or  tblF4807C.ControlNo is null) ORDER BY " & sortsettings & ";", Connection)
            Dim cmdF4807C As New OleDb.OleDbCommand()
            cmdF4807C.CommandText = "UPDATE tblF4807C SET ControlNo = ? WHERE (F4807CID = ?);"
            cmdF4807C.Connection = Connection
            param = New OleDb.OleDbParameter()
            param.SourceColumn = dsFiles.tblF4807C.ControlNoColumn.ColumnName
            cmdF4807C.Parameters.Add(param)
            param = New OleDb.OleDbParameter()
            param.SourceColumn = dsFiles.tblF4807C.F4807CIDColumn.ColumnName
            cmdF4807C.Parameters.Add(param)
            daF4807C.UpdateCommand = cmdF4807C

            'Fill the dataset
            daF4807C.Fill(dsFiles.tblF4807C)

            Dim numbersToAssign As Integer = dsFiles.tblF4807C.Rows.Count
            Dim numbersAvailable As Integer = 0
            Dim thisNo As Integer = 0
            For Each rowControlNumn As dsClientData.tblControlNumbersRow In (dsFiles.tblControlNumbers.Rows)
                ' ControlMax is the next unused number in a range, so the free count includes both
                ' it and ControlTo.
                Dim numbersAv As Integer = CType(rowControlNumn.ControlTo - rowControlNumn.ControlMax + 1, Integer)
                numbersAvailable += numbersAv
            Next

            ' With no forms waiting, the method succeeds without writing anything.
            If numbersToAssign <= 0 Then
                Return True
            ElseIf numbersToAssign > numbersAvailable Then
                MsgBox("You don't have suficient control numbers available for the amount of forms you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Return False
            End If

            ' Numbers are staged in CNtoAssignDT, range by range, until exactly numbersToAssign
            ' are collected. For example, a range with ControlMax 91 and ControlTo 100 and three
            ' forms yields 000000091, 000000092 and 000000093, and ControlMax becomes 000000094.
            For Each rowControlNumn As dsClientData.tblControlNumbersRow In (dsFiles.tblControlNumbers.Rows)
                Dim numbersAv As Integer = CType(rowControlNumn.ControlTo - rowControlNumn.ControlMax + 1, Integer)
                Dim thisCount As Integer = 0
                For i As Integer = 0 To numbersAv - 1
                    ' The count goes up before the exit test, so it includes the number just
                    ' staged, and the new ControlMax moves past that number.
                    thisCount += 1
                    Dim rowCNtoAssign As dsClientData.CNtoAssignDTRow
                    rowCNtoAssign = dsFiles.CNtoAssignDT.NewCNtoAssignDTRow
                    rowCNtoAssign.CNRangeID = rowControlNumn.ControlFormID
                    rowCNtoAssign.ControlNumber = Format((i + CType(rowControlNumn.ControlMax, Double)), "000000000")
                    dsFiles.CNtoAssignDT.AddCNtoAssignDTRow(rowCNtoAssign)
                    If dsFiles.CNtoAssignDT.Rows.Count >= numbersToAssign Then Exit For
                Next
                ' A range that is only partly used keeps its leftover numbers for later calls. A
                ' fully used range ends with ControlMax one past ControlTo, which leaves zero
                ' free.
                rowControlNumn.ControlMax = Format((thisCount + CType(rowControlNumn.ControlMax, Double)), "000000000")
                If dsFiles.CNtoAssignDT.Rows.Count >= numbersToAssign Then
                    Exit For
                End If
            Next
            ' The earlier shortfall check means CNtoAssignDT holds exactly one row per form, so
            ' the nth form in sort order gets the nth staged number and the index never runs past
            ' the table.
            Dim i1 As Integer = 0
            For Each rowF4807C As dsClientData.tblF4807CRow In dsFiles.tblF4807C.Rows
                rowF4807C.ControlNo = dsFiles.CNtoAssignDT.Rows(i1).Item(dsFiles.CNtoAssignDT.ControlNumberColumn.ColumnName)
                i1 += 1
            Next
            ' Forms are saved before the ranges. If the form update throws, ControlMax is not
            ' advanced; if the range update throws, the forms already hold their new numbers.
            daF4807C.Update(dsFiles.tblF4807C)
            daControlNumbers.Update(dsFiles.tblControlNumbers)
            Return True


        Catch ex As Exception
            modUtilities.MyErrorHandler(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uses the generated table adapter with the form name and entity ID. It fails only when the
    ''' free total is exactly zero, not when it is smaller than the number of forms.
    ''' </summary>
    Public Function VerifyControlNumbers() As Boolean
        Dim strForm As String = "480.7C"
        Dim dsFiles As New dsClientData
        Dim daControlNumbers As New GarmeVel.dsClientDataTableAdapters.tblControlNumbersTableAdapter
        daControlNumbers.Fill(dsFiles.tblControlNumbers, strForm, EntityID)
        Dim numbersAvailable As Integer = 0
        For Each rowControlNumn As dsClientData.tblControlNumbersRow In (dsFiles.tblControlNumbers.Rows)
            numbersAvailable += CType(rowControlNumn.ControlTo - rowControlNumn.ControlMax + 1, Integer)
        Next
        If numbersAvailable = 0 Then
            MsgBox("You don't have suficient control numbers available for the amount of forms 4807C you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Uses the same staging and pairing as AssignControlNumbers, but it picks forms already marked
    ''' e-filed (Efiled = -1) whatever their current ControlNo, and it takes the range form name
    ''' from the caller. Unlike AssignControlNumbers, it returns False when there are no forms.
    ''' </summary>
    Public Function ReAssignControlNumbers(ByVal theFormName As String) As Boolean

        Try
            Dim strForm As String = ""
            Dim daControlNumbers As OleDb.OleDbDataAdapter
            Dim dsFiles As New dsClientData
            Dim param As OleDb.OleDbParameter
            Dim controlNumberCount As Integer = 0
            Dim sortSt As String = theFormName
            Dim sortSettings As String = GetSortSettings()
            daControlNumbers = New OleDb.OleDbDataAdapter(("SELECT * FROM tblControlNumbers WHERE ControlForm=? AND entityID= " & Me.EntityID & " ORDER BY ControlFrom; "), Me.Connection)
            ' A Nothing form name is passed as an empty string, so the parameter always carries a
            ' value.
            daControlNumbers.SelectCommand.Parameters.AddWithValue("ControlForm", If(theFormName, ""))
            Dim cmd As New OleDb.OleDbCommand()
            cmd.CommandText = "UPDATE tblControlNumbers SET ControlMax = ? WHERE (ControlFormID = ?);"
            cmd.Connection = Connection
            param = New OleDb.OleDbParameter()
            param.SourceColumn = dsFiles.tblControlNumbers.ControlMaxColumn.ColumnName
            cmd.Parameters.Add(param)
            param = New OleDb.OleDbParameter()
            param.SourceColumn = dsFiles.tblControlNumbers.ControlFormIDColumn.ColumnName
            cmd.Parameters.Add(param)
            daControlNumbers.UpdateCommand = cmd
            'Fill the dataset
            daControlNumbers.Fill(dsFiles.tblControlNumbers)

            Dim daF4807C As New OleDb.OleDbDataAdapter()
            ' The fallback SocialSecurityNo is longer than five characters. So the second query,
            ' with no payee join and no ORDER BY, runs only when the stored sort list is five
            ' characters or shorter, and the database then decides the form order.
            If sortSettings.Length > 5 Then
                daF4807C = New OleDb.OleDbDataAdapter("SELECT * FROM tblF4807C INNER JOIN tblPayees ON tblF4807C.PayeeID = tblPayees.PayeeID WHERE (tblF4807C.EntityID=" & Me.EntityID & ")  AND tblF4807C.Efiled=-1 ORDER BY " & sortSettings & ";", Me.Connection)
            Else
                daF4807C = New OleDb.OleDbDataAdapter("SELECT * FROM tblF4807C WHERE ([EntityID]=" & Me.EntityID & ")  AND(tblF4807C.[Efiled])=-1;", Me.Connection)
            End If
            Dim cmdF4807C As New OleDb.OleDbCommand()
            cmdF4807C.CommandText = "UPDATE tblF4807C SET ControlNo = ? WHERE (F4807CID = ?);"
            cmdF4807C.Connection = Connection
            param = New OleDb.OleDbParameter()
            param.SourceColumn = dsFiles.tblF4807C.ControlNoColumn.ColumnName
            cmdF4807C.Parameters.Add(param)
            param = New OleDb.OleDbParameter()
            param.SourceColumn = dsFiles.tblF4807C.F4807CIDColumn.ColumnName
            cmdF4807C.Parameters.Add(param)
            daF4807C.UpdateCommand = cmdF4807C
            daF4807C.Fill(dsFiles.tblF4807C)
            Dim numbersToAssign As Integer = dsFiles.tblF4807C.Rows.Count
            Dim numbersAvailable As Integer = 0
            Dim thisNo As Integer = 0
            For Each rowControlNumn As dsClientData.tblControlNumbersRow In (dsFiles.tblControlNumbers.Rows)
                ' Here the count is inclusive, with the same +1 used when
                ' assigning. For example, ControlTo 100 and ControlMax 91 gives 10.
                Dim numbersAv As Integer = CType(rowControlNumn.ControlTo - rowControlNumn.ControlMax + 1, Integer)
                numbersAvailable += numbersAv
            Next

            If numbersToAssign <= 0 Then
                Return False
            ElseIf numbersToAssign > numbersAvailable Then
                MsgBox("You don't have suficient control numbers available for the amount of forms you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Return False
            End If

            ' Staging follows AssignControlNumbers: numbers are taken from ControlMax upward in
            ' ControlFrom order, and each range's ControlMax moves forward by the count that range
            ' gave.
            For Each rowControlNumn As dsClientData.tblControlNumbersRow In (dsFiles.tblControlNumbers.Rows)
                Dim numbersAv As Integer = CType(rowControlNumn.ControlTo - rowControlNumn.ControlMax + 1, Integer)
                Dim thisCount As Integer = 0
                For i As Integer = 0 To numbersAv - 1
                    thisCount += 1
                    Dim rowCNtoAssign As dsClientData.CNtoAssignDTRow
                    rowCNtoAssign = dsFiles.CNtoAssignDT.NewCNtoAssignDTRow
                    rowCNtoAssign.CNRangeID = rowControlNumn.ControlFormID
                    rowCNtoAssign.ControlNumber = Format((i + CType(rowControlNumn.ControlMax, Double)), "000000000")
                    dsFiles.CNtoAssignDT.AddCNtoAssignDTRow(rowCNtoAssign)
                    If dsFiles.CNtoAssignDT.Rows.Count >= numbersToAssign Then Exit For
                Next
                rowControlNumn.ControlMax = Format((thisCount + CType(rowControlNumn.ControlMax, Double)), "000000000")
                If dsFiles.CNtoAssignDT.Rows.Count >= numbersToAssign Then
                    Exit For
                End If
            Next
            Dim i1 As Integer = 0
            For Each rowF4807C As dsClientData.tblF4807CRow In dsFiles.tblF4807C.Rows
                rowF4807C.ControlNo = dsFiles.CNtoAssignDT.Rows(i1).Item(dsFiles.CNtoAssignDT.ControlNumberColumn.ColumnName)
                i1 += 1
            Next
            ' As in AssignControlNumbers, form numbers are written before the ranges are advanced,
            ' so a failure in the second update leaves the forms renumbered.
            daF4807C.Update(dsFiles.tblF4807C)
            daControlNumbers.Update(dsFiles.tblControlNumbers)
            Return True
        Catch ex As Exception
            modUtilities.MyErrorHandler(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds an ORDER BY list from the 480.7C sort settings, joined in SortOrder. If no
    ''' settings exist, it falls back to SocialSecurityNo.
    ''' </summary>
    Private Function GetSortSettings()
        Dim daSort As OleDb.OleDbDataAdapter
        Dim tblSort As New dsClientData
        Dim tblName As String = "480.7C"
        ' Sort fields are read for the 480.7C table name in SortOrder, so the first row becomes
        ' the primary sort key.
        daSort = New OleDb.OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & tblName & "' ORDER BY SortOrder", Me.Connection)
        Dim sortSt As String = ""
        daSort.Fill(tblSort.tblSortSettings)
        If tblSort.tblSortSettings.Rows.Count > 0 Then
            For Each row As dsClientData.tblSortSettingsRow In tblSort.tblSortSettings.Rows
                sortSt &= row.FieldName & ", "
            Next
            ' Cuts the trailing comma and space. For rows LastName and SocialSecurityNo, the
            ' result is "LastName, SocialSecurityNo".
            sortSt = sortSt.Substring(0, sortSt.Length - 2)
        Else
            sortSt = "SocialSecurityNo"
        End If
        Return sortSt
    End Function
End Class
