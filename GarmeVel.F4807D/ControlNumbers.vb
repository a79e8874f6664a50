''' <summary>
''' Assigns the next unused numbers from the entity's 480.7D control number ranges to the forms
''' still without one, and advances each range's ControlMax counter (on the pattern of 006's).
''' </summary>
Public Class ControlNumbers
    ''' <summary>
    ''' These are set once in the constructor from the return, and every query below reads this
    ''' connection and entity.
    ''' </summary>
    Dim TaxReturn As Object
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer

    ''' <summary>
    ''' MyHostType picks the cast, so a return of another type throws InvalidCastException.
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
    ''' Returns True when every unfiled form without a number got one (or none needed one); False
    ''' when the ranges hold too few numbers or a step throws.
    ''' </summary>
    Public Function AssignControlNumbers() As Boolean
        Try
            Dim strForm As String = "480.7D"
            Dim dsFiles As New dsClientData
            Dim param As OleDb.OleDbParameter
            ' Ranges come in ascending ControlFrom, so lower ranges are drawn from first.
            Dim daControlNumbers As New OleDb.OleDbDataAdapter("SELECT * FROM tblControlNumbers WHERE ControlForm = ? AND EntityID = ? ORDER BY ControlFrom", Me.Connection)
            daControlNumbers.SelectCommand.Parameters.AddWithValue("ControlForm", strForm)
            daControlNumbers.SelectCommand.Parameters.AddWithValue("EntityID", EntityID)
            ' OleDb parameters are positional, so the order they are added must match the ? marks:
            ' ControlMax, then ControlFormID. Update fills them from each changed row's
            ' SourceColumn.
            Dim cmd As New OleDb.OleDbCommand("UPDATE tblControlNumbers SET ControlMax = ? WHERE (ControlFormID = ?)", Connection)
            param = New OleDb.OleDbParameter() : param.SourceColumn = dsFiles.tblControlNumbers.ControlMaxColumn.ColumnName : cmd.Parameters.Add(param)
            param = New OleDb.OleDbParameter() : param.SourceColumn = dsFiles.tblControlNumbers.ControlFormIDColumn.ColumnName : cmd.Parameters.Add(param)
            daControlNumbers.UpdateCommand = cmd
            daControlNumbers.Fill(dsFiles.tblControlNumbers)

            ' Only unfiled forms with no control number are read, and the inner join leaves out
            ' forms whose PayeeID has no tblPayees row. The ORDER BY from GetSortSettings decides
            ' which form gets which number.
            Dim daF4807D As New OleDb.OleDbDataAdapter("SELECT tblF4807D.* FROM tblF4807D INNER JOIN tblPayees ON tblF4807D.PayeeID = tblPayees.PayeeID WHERE tblF4807D.EntityID = ? AND tblF4807D.EFiled = 0 AND (tblF4807D.ControlNo = '' OR tblF4807D.ControlNo IS NULL) ORDER BY " & GetSortSettings(), Connection)
            daF4807D.SelectCommand.Parameters.AddWithValue("EntityID", EntityID)
            Dim cmdF4807D As New OleDb.OleDbCommand("UPDATE tblF4807D SET ControlNo = ? WHERE (F4807DID = ?)", Connection)
            param = New OleDb.OleDbParameter() : param.SourceColumn = dsFiles.tblF4807D.ControlNoColumn.ColumnName : cmdF4807D.Parameters.Add(param)
            param = New OleDb.OleDbParameter() : param.SourceColumn = dsFiles.tblF4807D.F4807DIDColumn.ColumnName : cmdF4807D.Parameters.Add(param)
            daF4807D.UpdateCommand = cmdF4807D
            daF4807D.Fill(dsFiles.tblF4807D)

            Dim numbersToAssign As Integer = dsFiles.tblF4807D.Rows.Count
            Dim numbersAvailable As Integer = 0
            For Each rowControlNumn As dsClientData.tblControlNumbersRow In dsFiles.tblControlNumbers.Rows
                ' ControlMax is the next number to hand out, so a range ending at 100 with
                ' ControlMax 96 holds 5 numbers: 96 to 100.
                numbersAvailable += CType(rowControlNumn.ControlTo - rowControlNumn.ControlMax + 1, Integer)
            Next
            ' With no forms to number, this returns True without writing anything.
            If numbersToAssign <= 0 Then
                Return True
            ElseIf numbersToAssign > numbersAvailable Then
                MsgBox("You don't have suficient control numbers available for the amount of forms you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Return False
            End If

            For Each rowControlNumn As dsClientData.tblControlNumbersRow In dsFiles.tblControlNumbers.Rows
                Dim numbersAv As Integer = CType(rowControlNumn.ControlTo - rowControlNumn.ControlMax + 1, Integer)
                Dim thisCount As Integer = 0
                ' thisCount tracks how many numbers this range gives, and the loop stops as soon
                ' as the pool reaches numbersToAssign.
                For i As Integer = 0 To numbersAv - 1
                    thisCount += 1
                    Dim rowCNtoAssign As dsClientData.CNtoAssignDTRow = dsFiles.CNtoAssignDT.NewCNtoAssignDTRow
                    rowCNtoAssign.CNRangeID = rowControlNumn.ControlFormID
                    ' Numbers are zero padded to nine digits: ControlMax 96 and i 2 give
                    ' 000000098.
                    rowCNtoAssign.ControlNumber = Format((i + CType(rowControlNumn.ControlMax, Double)), "000000000")
                    dsFiles.CNtoAssignDT.AddCNtoAssignDTRow(rowCNtoAssign)
                    If dsFiles.CNtoAssignDT.Rows.Count >= numbersToAssign Then Exit For
                Next
                ' ControlMax moves past the numbers taken, so 3 taken from 96 leave it at 99.
                ' Ranges after the last one used keep their ControlMax.
                rowControlNumn.ControlMax = Format((thisCount + CType(rowControlNumn.ControlMax, Double)), "000000000")
                If dsFiles.CNtoAssignDT.Rows.Count >= numbersToAssign Then Exit For
            Next
            Dim i1 As Integer = 0
            ' Forms in sort order take the pooled numbers one by one, in the order those numbers
            ' were made.
            For Each rowF4807D As dsClientData.tblF4807DRow In dsFiles.tblF4807D.Rows
                rowF4807D.ControlNo = dsFiles.CNtoAssignDT(i1).ControlNumber
                i1 += 1
            Next
            ' Each adapter writes only the rows changed above, through the UpdateCommand set
            ' earlier.
            daF4807D.Update(dsFiles.tblF4807D)
            daControlNumbers.Update(dsFiles.tblControlNumbers)
            Return True
        Catch ex As Exception
            modUtilities.MyErrorHandler(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The fields the 480.7D sort settings list (tblSortSettings rows of TableName '480.7D', as the
    ''' list's prints read them), or the payee's SSN.
    ''' </summary>
    Private Function GetSortSettings() As String
        Dim tblSort As New dsClientData
        Dim daSort As New OleDb.OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName = ? ORDER BY SortOrder", Me.Connection)
        daSort.SelectCommand.Parameters.AddWithValue("TableName", "480.7D")
        daSort.Fill(tblSort.tblSortSettings)
        Dim sortSt As String = ""
        For Each row As dsClientData.tblSortSettingsRow In tblSort.tblSortSettings.Rows
            ' FieldName goes into the SQL text as it stands, so rows Name then ControlNo give
            ' "Name, ControlNo" once the last ", " is cut.
            sortSt &= row.FieldName & ", "
        Next
        ' With no saved rows, the forms are numbered in SocialSecurityNo order.
        If sortSt = "" Then Return "SocialSecurityNo"
        Return sortSt.Substring(0, sortSt.Length - 2)
    End Function
End Class
