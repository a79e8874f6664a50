Imports System.Data.OleDb
Imports NPOI.HSSF.UserModel
Imports Xunit

' Jet's text and Excel ISAMs as the parts use them: import of a fixed-width file described by
' schema.ini (009 NavigationControl.FileMethods CreateSchemaFileIEL + NavigationControl.MenusAndGrid
' import), and export rows into a copied .xls template (009 frmExport.ExportToExcel).
Public Class IsamTests
    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test gets its own folder and the two
    ''' tests share no files.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "isam" & Guid.NewGuid().ToString("N"))).FullName

    <Fact>
    Public Sub TextImport_FixedLengthBySchemaIni()
        ' schema.ini sits in the data folder and describes emp.txt: no header row and fixed widths
        ' of 5, 1 and 8. Both lines are expected to come back as data even though the connection
        ' string says HDR=Yes.
        IO.File.WriteAllText(IO.Path.Combine(Folder, "schema.ini"), "[emp.txt]" & vbCrLf & "ColNameHeader = False" & vbCrLf & "CharacterSet = ANSI" & vbCrLf &
                             "Format = FixedLength" & vbCrLf & "Col1=FirstName Char Width 5" & vbCrLf & "Col2=MiddleName Char Width 1" & vbCrLf & "Col3=Wages Currency Width 8" & vbCrLf)
        ' Trace of the widths: "Ana  " is FirstName, read as "Ana"; "B" is MiddleName; " 1250.50"
        ' is Wages. In the second line the MiddleName position holds a blank, which reads as
        ' DBNull.
        IO.File.WriteAllText(IO.Path.Combine(Folder, "emp.txt"), "Ana  B 1250.50" & vbCrLf & "Luis    300.00" & vbCrLf)
        Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Folder & ";Extended Properties=""text;HDR=Yes;"";")
        connection.Open()
        Dim dt As New DataTable
        Call New OleDbDataAdapter(New OleDbCommand("Select * From [emp.txt]", connection)).Fill(dt)
        Assert.Equal({"Ana", "Luis"}, dt.AsEnumerable().Select(Function(r) r("FirstName")).ToArray())
        Assert.True(IsDBNull(dt.Rows(1)("MiddleName")))
        Assert.Equal(1250.5D, CType(dt.Rows(0)("Wages"), Decimal))
        ' A Currency column in schema.ini comes back as a Decimal column.
        Assert.Equal(GetType(Decimal), dt.Columns("Wages").DataType)
    End Sub

    <Fact>
    Public Sub ExcelExport_InsertsUnderTheTemplateHeader()
        Dim file = IO.Path.Combine(Folder, "out.xls")
        ' NPOI builds the template: a sheet whose row 0 holds the headers, which HDR=YES makes Jet
        ' use as column names.
        Dim wb As New HSSFWorkbook()
        Dim head = wb.CreateSheet("ExportF499R2W2").CreateRow(0)
        head.CreateCell(0).SetCellValue("Name") : head.CreateCell(1).SetCellValue("Wages")
        Using s = IO.File.Create(file) : wb.Write(s) : End Using
        Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & file & "; Extended Properties=""Excel 8.0;HDR=YES""")
        connection.Open()
        For Each v In {New Object() {"Ana", 10.5D}, New Object() {"Luis", 20D}}
            ' The sheet name followed by $ addresses the whole worksheet, and each insert lands
            ' below the last used row.
            Dim command As New OleDbCommand("INSERT INTO [ExportF499R2W2$] (Name,Wages) VALUES (@Name,@Wages)", connection)
            ' OLE DB binds parameters by position, so what counts is the order they are added in,
            ' not their names.
            command.Parameters.Add(New OleDbParameter With {.ParameterName = "@Name", .OleDbType = OleDbType.VarChar, .Value = v(0)})
            command.Parameters.Add(New OleDbParameter With {.ParameterName = "@Wages", .OleDbType = OleDbType.Currency, .Value = v(1)})
            command.ExecuteNonQuery()
        Next
        ' NPOI reopens the file only after Jet's connection is closed.
        connection.Close()
        Using s = IO.File.OpenRead(file)
            Dim sheet = New HSSFWorkbook(s).GetSheet("ExportF499R2W2")
            ' LastRowNum is zero-based: the header is row 0, Ana is row 1 and Luis is row 2.
            Assert.Equal(2, sheet.LastRowNum)
            Assert.Equal("Luis", sheet.GetRow(2).GetCell(0).StringCellValue)
            Assert.Equal(20.0, sheet.GetRow(2).GetCell(1).NumericCellValue)
        End Using
    End Sub
End Class
