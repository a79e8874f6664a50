' Stand-in for the Access/Jet OLE DB provider: Jet's installable ISAMs as the program uses them.
' Text ("Extended Properties=text"): Data Source is a folder, "SELECT * FROM [file]" reads the file
' by its schema.ini section (FixedLength columns, or comma-delimited without one).
' Excel ("Extended Properties=Excel 8.0;HDR=YES"): "INSERT INTO [Sheet$] (a, b) VALUES (?, ?)"
' appends a row under the sheet's header row; the workbook is saved when the connection closes.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports NPOI.SS.UserModel

Namespace System.Data.OleDb

    Friend NotInheritable Class Isam

        Private Shared Function Ansi() As Encoding
            Try
                ' Text files are always read in code page 1252, or Latin-1 where that is missing,
                ' whatever the system's ANSI page or a CharacterSet entry in schema.ini says; Jet
                ' honors both.
                Return Encoding.GetEncoding(1252)
            Catch ex As Exception
                Return Encoding.GetEncoding(28591)
            End Try
        End Function

        Friend Shared Function ReadText(folder As String, sql As String) As DataTable
            Dim m = Regex.Match(sql, "^\s*SELECT\s+\*\s+FROM\s+\[?([^\]]+?)\]?\s*;?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New OleDbException("Syntax error in FROM clause.", -2147217900)
            Dim name = m.Groups(1).Value
            Dim path = IO.Path.Combine(folder, name)
            If Not IO.File.Exists(path) Then Throw New OleDbException("The Microsoft Jet database engine could not find the object '" & name & "'.", -2147217865)
            ' The file's section of schema.ini.
            Dim settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim columns As New List(Of String())
            Dim ini = IO.Path.Combine(folder, "schema.ini")
            If IO.File.Exists(ini) Then
                Dim inSection = False
                For Each raw In IO.File.ReadAllLines(ini, Ansi())
                    Dim line = raw.Trim()
                    If line.StartsWith("[", StringComparison.Ordinal) Then
                        inSection = String.Equals(line.Trim("["c, "]"c), name, StringComparison.OrdinalIgnoreCase)
                    ElseIf inSection AndAlso line.Contains("=") Then
                        Dim key = line.Substring(0, line.IndexOf("="c)).Trim()
                        Dim value = line.Substring(line.IndexOf("="c) + 1).Trim()
                        If Regex.IsMatch(key, "^Col\d+$", RegexOptions.IgnoreCase) Then
                            ' ColN=Name Type [Width n]
                            Dim w = Regex.Match(value, "^(\S+)\s+(\S+)(?:\s+Width\s+(\d+))?", RegexOptions.IgnoreCase)
                            columns.Add({w.Groups(1).Value, w.Groups(2).Value, w.Groups(3).Value})
                        Else
                            settings(key) = value
                        End If
                    End If
                Next
            End If
            Dim header As Boolean = Not settings.ContainsKey("ColNameHeader") OrElse settings("ColNameHeader").Equals("True", StringComparison.OrdinalIgnoreCase)
            ' FixedLength is the only Format recognized: any other value, TabDelimited or
            ' Delimited(x) included, is read as comma-separated, where Jet splits on the delimiter
            ' it names.
            Dim fixed As Boolean = settings.ContainsKey("Format") AndAlso settings("Format").Equals("FixedLength", StringComparison.OrdinalIgnoreCase)
            Dim lines As New List(Of String)(IO.File.ReadAllLines(path, Ansi()))
            Dim t As New DataTable(name)
            If columns.Count = 0 AndAlso lines.Count > 0 Then
                For Each h In lines(0).Split(","c)
                    columns.Add({h.Trim().Trim(""""c), "Char", ""})
                Next
            End If
            For Each c In columns
                Dim type As Type = GetType(String)
                Select Case c(1).ToUpperInvariant()
                    Case "CURRENCY" : type = GetType(Decimal)
                    ' Short, Long and Byte all become Int32 here, where Jet gives Short and Byte
                    ' columns their own smaller types.
                    Case "INTEGER", "SHORT", "LONG", "BYTE" : type = GetType(Integer)
                    Case "DOUBLE", "FLOAT", "SINGLE" : type = GetType(Double)
                    Case "DATE", "DATETIME" : type = GetType(DateTime)
                End Select
                t.Columns.Add(c(0), type)
            Next
            For i As Integer = If(header, 1, 0) To lines.Count - 1
                If lines(i).Trim() = "" Then Continue For
                Dim fields As String()
                If fixed Then
                    fields = New String(columns.Count - 1) {}
                    Dim pos As Integer = 0
                    For j As Integer = 0 To columns.Count - 1
                        Dim width = CInt(columns(j)(2))
                        fields(j) = If(pos < lines(i).Length, lines(i).Substring(pos, Math.Min(width, lines(i).Length - pos)), "")
                        pos += width
                    Next
                Else
                    ' A plain split: a comma inside a quoted field still ends the field here,
                    ' where Jet keeps it as part of the quoted value.
                    fields = lines(i).Split(","c)
                End If
                Dim row = t.NewRow()
                For j As Integer = 0 To Math.Min(fields.Length, columns.Count) - 1
                    Dim f = fields(j).Trim().Trim(""""c)
                    If f = "" Then Continue For
                    Try
                        row(j) = Convert.ChangeType(f, t.Columns(j).DataType, CultureInfo.InvariantCulture)
                    Catch ex As FormatException
                    End Try
                Next
                t.Rows.Add(row)
            Next
            Return t
        End Function

        Friend Shared Function InsertExcel(connection As OleDbConnection, sql As String, parameters As OleDbParameterCollection) As Integer
            Dim m = Regex.Match(sql, "^\s*INSERT\s+INTO\s+\[?([^\]\$]+)\$?\]?\s*\(([^)]*)\)\s*VALUES\s*\((.*)\)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then Throw New OleDbException("Operation is not supported for this type of object.", -2147217900)
            If connection.Workbook Is Nothing Then
                Using s As New IO.FileStream(OleDbConnection.LocalPath(connection.DataSource), IO.FileMode.Open, IO.FileAccess.Read)
                    connection.Workbook = WorkbookFactory.Create(s)
                End Using
            End If
            Dim sheet = connection.Workbook.GetSheet(m.Groups(1).Value)
            If sheet Is Nothing Then Throw New OleDbException("The Microsoft Jet database engine could not find the object '" & m.Groups(1).Value & "$'.", -2147217865)
            Dim head = sheet.GetRow(sheet.FirstRowNum)
            Dim target = sheet.CreateRow(sheet.LastRowNum + 1)
            Dim names = m.Groups(2).Value.Split(","c)
            Dim values = m.Groups(3).Value.Split(","c)
            Dim p As Integer = 0
            For i As Integer = 0 To names.Length - 1
                Dim col = names(i).Trim().Trim("["c, "]"c)
                Dim index As Integer = -1
                For Each cell As ICell In head
                    If String.Equals(cell.ToString().Trim(), col, StringComparison.OrdinalIgnoreCase) Then index = cell.ColumnIndex
                Next
                If index < 0 Then Throw New OleDbException("The INSERT INTO statement contains the following unknown field name: '" & col & "'.", -2147217900)
                Dim token = values(i).Trim()
                Dim v As Object
                If token = "?" OrElse token.StartsWith("@", StringComparison.Ordinal) Then
                    v = parameters(p).Value : p += 1
                Else
                    v = token.Trim("'"c)
                End If
                If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                Dim c = target.CreateCell(index)
                If TypeOf v Is String OrElse TypeOf v Is Boolean Then
                    c.SetCellValue(v.ToString())
                ElseIf TypeOf v Is DateTime Then
                    c.SetCellValue(CDate(v))
                Else
                    c.SetCellValue(Convert.ToDouble(v))
                End If
            Next
            connection.WorkbookChanged = True
            Return 1
        End Function

        Friend Shared Sub Save(connection As OleDbConnection)
            Using s As New IO.FileStream(OleDbConnection.LocalPath(connection.DataSource), IO.FileMode.Create, IO.FileAccess.Write)
                connection.Workbook.Write(s)
            End Using
        End Sub

    End Class

End Namespace
