Imports System.IO
Imports ExcelDataReader

''' <summary>
''' Whether the sheet's first row holds the column names (Yes) or data (No: columns F1, F2 ...).
''' </summary>
Public Enum HDR
    Yes
    No
End Enum

''' <summary>
''' Reads the first sheet of the user's .xls or .xlsx file into theData. ImportData asks for the
''' file; a cancel leaves Imported and HasErrors False, a failure sets HasErrors and
''' returnedException. IsValidLayout then checks the sheet's columns against a typed layout table.
''' </summary>
Public Class ImportFromExcel
    Private ReadOnly theHeader As HDR

    Public Property theData As DataTable
    Public Property Imported As Boolean
    Public Property HasErrors As Boolean
    Public Property returnedException As Exception
    Public Property MissingColumns As String = ""

    Public Sub New()
        Me.New(Nothing, HDR.Yes)
    End Sub

    Public Sub New(ByVal ErrorMessage As String, ByVal Header As HDR)
        theHeader = Header
    End Sub

    ''' <summary>
    ''' Asks for the workbook (unless FileName is given) and reads its first sheet.
    ''' </summary>
    Public Sub ImportData(Optional ByVal FileName As String = Nothing)
        Imported = False
        HasErrors = False
        returnedException = Nothing
        If FileName Is Nothing Then
            Using dlg As New OpenFileDialog()
                dlg.Filter = "Excel (*.xls;*.xlsx)|*.xls;*.xlsx"
                dlg.CheckFileExists = True
                If dlg.ShowDialog() <> DialogResult.OK Then Return
                FileName = dlg.FileName
            End Using
        End If
        Try
            Using stream As FileStream = File.Open(FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite),
                  reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
                theData = ReadSheet(reader)
            End Using
            Imported = True
        Catch ex As Exception
            HasErrors = True
            returnedException = ex
        End Try
    End Sub

    Private Function ReadSheet(ByVal reader As IExcelDataReader) As DataTable
        Dim table As New DataTable(If(reader.Name, "Sheet1"))
        Dim first As Boolean = True
        While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            For i As Integer = 0 To reader.FieldCount - 1
                values(i) = reader.GetValue(i)
                If values(i) Is Nothing OrElse (TypeOf values(i) Is String AndAlso CStr(values(i)).Trim() = "") Then values(i) = DBNull.Value
            Next
            If first Then
                For i As Integer = 0 To values.Length - 1
                    Dim name As String = If(theHeader = HDR.Yes AndAlso Not IsDBNull(values(i)), Convert.ToString(values(i)).Trim(), "F" & (i + 1))
                    If table.Columns.Contains(name) Then name &= "_" & (i + 1)
                    table.Columns.Add(name, GetType(Object))
                Next
                first = False
                If theHeader = HDR.Yes Then Continue While
            End If
            If values.Any(Function(v) Not IsDBNull(v)) Then table.Rows.Add(values.Take(table.Columns.Count).ToArray())
        End While
        Return table
    End Function

    ''' <summary>
    ''' True when every column of Layout is among the sheet's columns (names compared without
    ''' regard to case); otherwise MissingColumns lists the absent ones.
    ''' </summary>
    Public Function IsValidLayout(ByVal Layout As DataTable) As Boolean
        Dim missing As New List(Of String)
        For Each col As DataColumn In Layout.Columns
            If theData Is Nothing OrElse Not theData.Columns.Contains(col.ColumnName) Then missing.Add(col.ColumnName)
        Next
        MissingColumns = String.Join(", ", missing)
        Return missing.Count = 0
    End Function
End Class
