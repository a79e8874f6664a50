' Hands out sequential nine-digit control numbers to W2 form rows from the number ranges stored
' for one entity. It then writes the new numbers, and each range's advanced ControlMax, back
' through the tax return's OleDb connection. The constructor takes the connection and EntityID
' from whichever tax-return type MyHostType selects, so every other method depends on it.
' AssignControlNumbers numbers rows that still lack a number, and ReAssignControlNumbers renumbers
' rows flagged Efiled. Both order those rows by the field list GetSortSettings builds.
' VerifyControlNumbersW2 is a separate availability check that changes nothing.
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbDataAdapter
Imports System.Data.OleDb.OleDbConnection
Imports System.Data.OleDb.OleDbCommand
Imports System.Data.OleDb.OleDbParameter
Imports System.Data.DataTable
Imports System.Data.DataRow
Imports System.Data.OleDb.OleDbDataReader
Imports System.Data.DataColumn
Imports System.Math

Public Class ControlNumbers

#Region " Class variables"
    Private TaxReturn As Object
    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer
    Private cls As VALRENO.Utilities.Functions

#End Region

#Region " Constructors "
    ''' <summary>
    ''' MyHostType picks the cast: ANNUAL means AnnualTaxReturn, PARENT means PayrollTaxReturn, and
    ''' any other value means IELTaxReturn. An object of another type makes CType throw here.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)
        Me.TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            With CType(theTaxReturn, AnnualTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
        ElseIf MyHostType = ReturnType.PARENT Then
            With CType(theTaxReturn, PayrollTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
        Else
            With CType(theTaxReturn, IELTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
        End If
    End Sub
#End Region

#Region " Assign Control Numbers"

    ''' <summary>
    ''' Returns True when the numbers were written or there was nothing to number. Returns False
    ''' when the ranges run short or when an exception reaches MyErrorHandler. The two Update calls
    ''' run only after every row has a number, so a shortage leaves the database untouched.
    ''' </summary>
    Public Function AssignControlNumbers() As Boolean
        Try
            Dim ds As New dsClientData
            Dim CMcounter As Integer = 0
            Dim tablename As String = ds.tblF499R2W2.TableName
            Dim sort As String = GetSortSettings(ds.tblF499R2W2.TableName)
            ' ControlMax is treated as the next unused number of each range, and ORDER BY
            ' ControlFrom makes lower ranges get used up first.
            Dim daControlNumbers As New OleDbDataAdapter("SELECT * FROM tblControlNumbers WHERE ControlForm='" & ds.tblF499R2W2.TableName & "' AND EntityID=? ORDER BY ControlFrom; ", Me.Connection)
            daControlNumbers.SelectCommand.Parameters.AddWithValue("EntityID", EntityID)
            Dim CNUpdate As New OleDbCommand
            ' OleDb binds ? markers by position, so the parameters must be added in SET-then-WHERE
            ' order. Each parameter takes its value from the named SourceColumn of the row being
            ' saved.
            CNUpdate.CommandText = "UPDATE tblControlNumbers SET ControlMax = ? WHERE (ControlFormID = ?);"
            CNUpdate.Connection = Me.Connection
            Dim parUpdate As OleDbParameter
            parUpdate = New OleDbParameter
            parUpdate.SourceColumn = ds.tblControlNumbers.ControlMaxColumn.ColumnName
            CNUpdate.Parameters.Add(parUpdate)
            parUpdate = New OleDbParameter
            parUpdate.SourceColumn = ds.tblControlNumbers.ControlFormIDColumn.ColumnName
            CNUpdate.Parameters.Add(parUpdate)
            daControlNumbers.UpdateCommand = CNUpdate
            daControlNumbers.Fill(ds.tblControlNumbers)

            ' Only rows with Efiled = 0 and an empty or null control number are loaded. The join
            ' makes tblEmployees columns usable in the ORDER BY taken from GetSortSettings, and
            ' that order decides which row gets which number.
            Dim daEmployees As New OleDbDataAdapter("SELECT * FROM tblF499R2W2 INNER JOIN tblEmployees ON tblF499R2W2.F499R2W2EmployeeID = tblEmployees.EmployeeID WHERE tblF499R2W2.[EntityID]=" & EntityID & " AND tblF499R2W2.[Efiled]=0 AND (tblF499R2W2.[F499R2W2ControlNumber]='' or tblF499R2W2.[F499R2W2ControlNumber] is null) ORDER BY " & sort & ";", Me.Connection)
            Dim EmpUpdate As New OleDbCommand
            EmpUpdate.CommandText = "UPDATE tblF499R2W2 SET F499R2W2ControlNumber = ? WHERE (F499R2W2ID = ?);"
            EmpUpdate.Connection = Me.Connection
            parUpdate = New OleDbParameter
            parUpdate.SourceColumn = ds.tblF499R2W2.F499R2W2ControlNumberColumn.ColumnName
            EmpUpdate.Parameters.Add(parUpdate)
            parUpdate = New OleDbParameter
            parUpdate.SourceColumn = ds.tblF499R2W2.F499R2W2IDColumn.ColumnName
            EmpUpdate.Parameters.Add(parUpdate)
            daEmployees.UpdateCommand = EmpUpdate
            daEmployees.Fill(ds.tblF499R2W2)

            Dim totalW2 As Integer = ds.tblF499R2W2.Rows.Count
            Dim totalCN As Integer = 0
            Dim range As Integer = 0
            For Each cn As dsClientData.tblControlNumbersRow In ds.tblControlNumbers.Rows
                ' Available count per range: ControlMax 100 and ControlTo 104 give 5.
                range = CInt(cn.ControlTo - cn.ControlMax + 1)
                totalCN = totalCN + range
            Next
            ' No unnumbered rows means there is nothing to do, which counts as success.
            If totalW2 <= 0 Then Return True
            If totalW2 > totalCN Then
                MsgBox("You don't have suficient control numbers available for the amount of forms W2 you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Return False
            End If

            'Assign to CN to assign table.
            For Each r As dsClientData.tblControlNumbersRow In ds.tblControlNumbers.Rows
                Dim totalNumbers As Integer = CInt(r.ControlTo - r.ControlMax + 1)
                Dim count As Integer = 0
                ' Takes consecutive numbers from ControlMax upward. The Exit For stops as soon as
                ' CNtoAssignDT holds one number per W2 row, so the table ends with exactly totalW2
                ' entries.
                For i As Integer = 0 To totalNumbers - 1
                    count += 1
                    Dim newrow As dsClientData.CNtoAssignDTRow = ds.CNtoAssignDT.NewCNtoAssignDTRow
                    newrow.CNRangeID = r.ControlFormID
                    newrow.ControlNumber = Format(i + r.ControlMax, "000000000")
                    ds.CNtoAssignDT.AddCNtoAssignDTRow(newrow)
                    If ds.CNtoAssignDT.Rows.Count >= totalW2 Then Exit For
                Next
                ' Advances ControlMax past the numbers used. With ControlMax 100 and three W2
                ' rows, 100, 101 and 102 are taken and ControlMax becomes 103. A range whose inner
                ' loop ran zero times keeps its value.
                r.ControlMax = Format(count + r.ControlMax, "000000000")
                ' The inner Exit For only leaves the inner loop; this check stops later ranges
                ' from being drawn on once enough numbers are queued.
                If ds.CNtoAssignDT.Rows.Count >= totalW2 Then Exit For
            Next

            Dim counter As Integer = 0
            For Each w2 As dsClientData.tblF499R2W2Row In ds.tblF499R2W2.Rows
                ' Entry counter of CNtoAssignDT goes to the counter-th W2 row in sort order. The
                ' shortage check above guarantees an entry exists for each row.
                w2.F499R2W2ControlNumber = ds.CNtoAssignDT.Rows(counter).Item(ds.CNtoAssignDT.ControlNumberColumn.ColumnName)
                counter += 1
            Next
            ' Both adapters have only an UpdateCommand, and only the rows changed above are sent.
            ' The W2 numbers are saved before the ranges.
            daEmployees.Update(ds.tblF499R2W2)
            daControlNumbers.Update(ds.tblControlNumbers)
            Return True
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Sums ControlTo - ControlMax + 1 over this entity's W2 ranges and fails only when that sum is
    ''' exactly 0. For example, ControlMax 101 and ControlTo 100 count as none left.
    ''' </summary>
    Public Function VerifyControlNumbersW2() As Boolean
        ' Fills a fresh dataset through the typed adapter, passing the W2 table name and EntityID;
        ' Me.Connection is not used here.
        Dim ds As New dsClientData
        Dim daCN As New dsClientDataTableAdapters.tblControlNumbersTableAdapter
        daCN.Fill(ds.tblControlNumbers, ds.tblF499R2W2.TableName, EntityID)
        Dim totalAvailable As Integer = 0
        For Each c As dsClientData.tblControlNumbersRow In ds.tblControlNumbers.Rows
            totalAvailable += CInt(c.ControlTo - c.ControlMax + 1)
        Next
        If totalAvailable = 0 Then
            MsgBox("You don't have suficient control numbers available for the amount of forms W2 you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Follows the same steps as AssignControlNumbers but over a different row set, and an empty
    ''' set returns False instead of True.
    ''' </summary>
    Public Function ReAssignControlNumbers() As Boolean
        Try
            Dim ds As New dsClientData
            Dim CMcounter As Integer = 0
            Dim tablename As String = ds.tblF499R2W2.TableName
            Dim sort As String = GetSortSettings(ds.tblF499R2W2.TableName)
            Dim daControlNumbers As New OleDbDataAdapter("SELECT * FROM tblControlNumbers WHERE ControlForm='" & ds.tblF499R2W2.TableName & "' AND EntityID=? ORDER BY ControlFrom; ", Me.Connection)
            daControlNumbers.SelectCommand.Parameters.AddWithValue("EntityID", EntityID)
            Dim CNUpdate As New OleDbCommand
            CNUpdate.CommandText = "UPDATE tblControlNumbers SET ControlMax = ? WHERE (ControlFormID = ?);"
            CNUpdate.Connection = Me.Connection
            Dim parUpdate As OleDbParameter
            parUpdate = New OleDbParameter
            parUpdate.SourceColumn = ds.tblControlNumbers.ControlMaxColumn.ColumnName
            CNUpdate.Parameters.Add(parUpdate)
            parUpdate = New OleDbParameter
            parUpdate.SourceColumn = ds.tblControlNumbers.ControlFormIDColumn.ColumnName
            CNUpdate.Parameters.Add(parUpdate)
            daControlNumbers.UpdateCommand = CNUpdate
            daControlNumbers.Fill(ds.tblControlNumbers)

            ' Selects every row with Efiled = -1 without looking at its current control number.
            ' Each such row gets a fresh number, and the range advances past it, even if the row
            ' already had one.
            Dim daEmployees As New OleDbDataAdapter("SELECT * FROM tblF499R2W2 INNER JOIN tblEmployees ON tblF499R2W2.F499R2W2EmployeeID = tblEmployees.EmployeeID WHERE (((tblF499R2W2.[EntityID])=" & EntityID & ") AND ((tblF499R2W2.[Efiled])=-1))ORDER BY " & sort & ";", Me.Connection)
            Dim EmpUpdate As New OleDbCommand
            EmpUpdate.CommandText = "UPDATE tblF499R2W2 SET F499R2W2ControlNumber = ? WHERE (F499R2W2ID = ?);"
            EmpUpdate.Connection = Me.Connection
            parUpdate = New OleDbParameter
            parUpdate.SourceColumn = ds.tblF499R2W2.F499R2W2ControlNumberColumn.ColumnName
            EmpUpdate.Parameters.Add(parUpdate)
            parUpdate = New OleDbParameter
            parUpdate.SourceColumn = ds.tblF499R2W2.F499R2W2IDColumn.ColumnName
            EmpUpdate.Parameters.Add(parUpdate)
            daEmployees.UpdateCommand = EmpUpdate
            daEmployees.Fill(ds.tblF499R2W2)

            Dim totalW2 As Integer = ds.tblF499R2W2.Rows.Count
            Dim totalCN As Integer = 0
            Dim range As Integer = 0
            For Each cn As dsClientData.tblControlNumbersRow In ds.tblControlNumbers.Rows
                ' Counts both ends, so a range from 91 to 100 counts as 10 numbers.
                range = CInt(cn.ControlTo - cn.ControlMax + 1)
                totalCN = totalCN + range
            Next
            If totalW2 <= 0 Then Return False
            If totalW2 > totalCN Then
                MsgBox("You don't have suficient control numbers available for the amount of forms W2 you have created.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Return False
            End If

            'Assign to CN to assign table.
            For Each r As dsClientData.tblControlNumbersRow In ds.tblControlNumbers.Rows
                Dim totalNumbers As Integer = CInt(r.ControlTo - r.ControlMax + 1)
                Dim count As Integer = 0
                For i As Integer = 0 To totalNumbers - 1
                    count += 1
                    Dim newrow As dsClientData.CNtoAssignDTRow = ds.CNtoAssignDT.NewCNtoAssignDTRow
                    newrow.CNRangeID = r.ControlFormID
                    ' Nine-digit padding here: 42 gives "000000042".
                    newrow.ControlNumber = Format(i + r.ControlMax, "000000000")
                    ds.CNtoAssignDT.AddCNtoAssignDTRow(newrow)
                    If ds.CNtoAssignDT.Rows.Count >= totalW2 Then Exit For
                Next
                r.ControlMax = Format(count + r.ControlMax, "000000000")
                If ds.CNtoAssignDT.Rows.Count >= totalW2 Then Exit For
            Next

            Dim counter As Integer = 0
            For Each w2 As dsClientData.tblF499R2W2Row In ds.tblF499R2W2.Rows
                w2.F499R2W2ControlNumber = ds.CNtoAssignDT.Rows(counter).Item(ds.CNtoAssignDT.ControlNumberColumn.ColumnName)
                counter += 1
            Next
            daEmployees.Update(ds.tblF499R2W2)
            daControlNumbers.Update(ds.tblControlNumbers)
            Return True
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Joins the FieldName values of tblSortSettings, in SortOrder order, into an ORDER BY list.
    ''' The names are inserted into the SQL as they stand.
    ''' </summary>
    Private Function GetSortSettings(ByVal tableName As String) As Object
        Dim ds As New dsClientData
        Dim daSortSettings As New OleDb.OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & ds.tblF499R2W2.TableName & "' ORDER BY SortOrder", Me.Connection)
        Dim srt As String = ""
        daSortSettings.Fill(ds.tblSortSettings)
        If ds.tblSortSettings.Rows.Count > 0 Then
            For Each r As dsClientData.tblSortSettingsRow In ds.tblSortSettings.Rows
                srt = srt & r.FieldName & ", "
            Next
            ' Drops the trailing ", ", so fields LastName and FirstName give "LastName,
            ' FirstName".
            srt = srt.Substring(0, srt.Length - 2)
        Else
            ' With no sort settings, rows are ordered by SocialSecurityNo.
            srt = "SocialSecurityNo"
        End If
        Return srt
    End Function


End Class
