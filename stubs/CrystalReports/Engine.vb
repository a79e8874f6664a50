' Stand-in for CrystalDecisions.CrystalReports.Engine (Crystal Reports runtime). No layout engine: a
' report keeps the data source and parameter values it is given and renders them as a plain listing
' (title, parameters, then each table's rows with their column names) for the viewer, for
' ExportToDisk/ExportToStream (PDF in Helvetica, or plain text) and for PrintToPrinter.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _data As New DataSet("Report")
        Private _reportDefinition As New ReportDefinition
        Private _dataDefinition As New DataDefinition
        Private _database As Database
        Private _printOptions As New PrintOptions

        Public Overridable Property ResourceName As String = ""
        Public Overridable Property FullResourceName As String = ""
        Public Overridable Property NewGenerator As Boolean
        Public Property FileName As String = ""

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _reportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Return _dataDefinition
            End Get
        End Property

        Public ReadOnly Property ParameterFields As ParameterFieldDefinitions
            Get
                Return _dataDefinition.ParameterFields
            End Get
        End Property

        Public ReadOnly Property Database As Database
            Get
                If _database Is Nothing Then _database = New Database(Me)
                Return _database
            End Get
        End Property

        Public ReadOnly Property PrintOptions As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        ''' <summary>The data the report was given, one table per source table.</summary>
        Public ReadOnly Property DataSource As DataSet
            Get
                Return _data
            End Get
        End Property

        ''' <summary>
        ''' Only the path is kept. Crystal reads the .rpt here and fails on a missing or invalid
        ''' file, while this stub accepts any name.
        ''' </summary>
        Public Sub Load(ByVal filename As String)
            Me.FileName = filename
        End Sub

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _data.Tables.Clear()
            For Each t As DataTable In dataSet.Tables
                AddTable(t)
            Next
        End Sub

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            _data.Tables.Clear()
            AddTable(dataTable)
        End Sub

        Public Sub SetDataSource(ByVal enumerable As IEnumerable)
            _data.Tables.Clear()
            AddTable(TableFromEnumerable(enumerable, "Table"))
        End Sub

        Public Sub SetDataSource(ByVal reader As IDataReader)
            _data.Tables.Clear()
            Dim t As New DataTable("Table")
            t.Load(reader)
            AddTable(t)
        End Sub

        Friend Sub AddTable(ByVal source As DataTable)
            Dim name As String = If(String.IsNullOrEmpty(source.TableName), "Table" & (_data.Tables.Count + 1), source.TableName)
            If _data.Tables.Contains(name) Then _data.Tables.Remove(name)
            Dim copy As DataTable = source.Copy()
            copy.TableName = name
            copy.Constraints.Clear()
            _data.Tables.Add(copy)
        End Sub

        Friend Shared Function TableFromEnumerable(ByVal items As IEnumerable, ByVal name As String) As DataTable
            Dim t As New DataTable(name)
            For Each item As Object In items
                If TypeOf item Is DataRow Then
                    Dim r As DataRow = DirectCast(item, DataRow)
                    If t.Columns.Count = 0 Then
                        For Each c As DataColumn In r.Table.Columns
                            t.Columns.Add(c.ColumnName, c.DataType)
                        Next
                    End If
                    t.Rows.Add(r.ItemArray)
                Else
                    Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(item)
                    If t.Columns.Count = 0 Then
                        For Each p As PropertyDescriptor In props
                            t.Columns.Add(p.Name, GetType(Object))
                        Next
                    End If
                    Dim row As DataRow = t.NewRow()
                    For Each p As PropertyDescriptor In props
                        row(p.Name) = If(p.GetValue(item), DBNull.Value)
                    Next
                    t.Rows.Add(row)
                End If
            Next
            Return t
        End Function

        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            ' A name the report has never had adds a new parameter here, where Crystal fails for
            ' an undefined parameter name. The index overload likewise pads the list instead of
            ' failing.
            _dataDefinition.ParameterFields(name).CurrentValue = value
        End Sub

        Public Sub SetParameterValue(ByVal index As Integer, ByVal value As Object)
            _dataDefinition.ParameterFields(index).CurrentValue = value
        End Sub

        Public Sub Refresh()
        End Sub

        Public Sub Close()
            _data.Tables.Clear()
        End Sub

        ''' <summary>The title shown on top of the listing: the report's resource name without ".rpt".</summary>
        Public ReadOnly Property Title As String
            Get
                Dim n As String = If(ResourceName, "")
                If n = "" Then n = Path.GetFileName(If(FileName, ""))
                If n = "" Then n = Me.GetType().Name
                Return Path.GetFileNameWithoutExtension(n)
            End Get
        End Property

        ''' <summary>The plain listing of the report: title, parameters, then each table's rows.</summary>
        Public Function RenderLines() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add(Title)
            lines.Add("")
            If _dataDefinition.ParameterFields.Count > 0 Then
                lines.Add("Parameters")
                For Each p As ParameterFieldDefinition In _dataDefinition.ParameterFields
                    lines.Add("  " & p.Name & " = " & Convert.ToString(p.CurrentValue))
                Next
                lines.Add("")
            End If
            For Each t As DataTable In _data.Tables
                ' A typed DataSet brings all its tables; only those holding rows are listed.
                If t.Rows.Count = 0 Then Continue For
                lines.Add(t.TableName & " (" & t.Rows.Count & " rows)")
                Dim n As Integer = 0
                For Each r As DataRow In t.Rows
                    If r.RowState = DataRowState.Deleted Then Continue For
                    n += 1
                    lines.Add("  Row " & n)
                    For Each c As DataColumn In t.Columns
                        If r.IsNull(c) Then Continue For
                        lines.Add("    " & c.ColumnName & ": " & Convert.ToString(r(c)))
                    Next
                Next
                lines.Add("")
            Next
            Return lines
        End Function

        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                WriteTo(formatType, fs)
            End Using
        End Sub

        Public Function ExportToStream(ByVal formatType As ExportFormatType) As Stream
            Dim ms As New MemoryStream
            WriteTo(formatType, ms)
            Return New MemoryStream(ms.ToArray())
        End Function

        Public Sub Export(ByVal options As ExportOptions)
            ExportToDisk(options.ExportFormatType, options.DiskFileName)
        End Sub

        Private Sub WriteTo(ByVal formatType As ExportFormatType, ByVal output As Stream)
            If formatType = ExportFormatType.PortableDocFormat Then
                Dim doc As New iTextSharp.text.Document(iTextSharp.text.PageSize.LETTER, 36, 36, 36, 36)
                Dim writer As iTextSharp.text.pdf.PdfWriter = iTextSharp.text.pdf.PdfWriter.GetInstance(doc, output)
                writer.CloseStream = False
                doc.Open()
                Dim titleFont As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont(iTextSharp.text.FontFactory.HELVETICA_BOLD, 14)
                Dim bodyFont As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont(iTextSharp.text.FontFactory.HELVETICA, 9)
                Dim lines As List(Of String) = RenderLines()
                doc.Add(New iTextSharp.text.Paragraph(lines(0), titleFont))
                For i As Integer = 1 To lines.Count - 1
                    doc.Add(New iTextSharp.text.Paragraph(If(lines(i) = "", " ", lines(i)), bodyFont))
                Next
                doc.Close()
            Else
                ' Every format other than PDF, Word and Excel included, yields this UTF-8 text
                ' listing. Crystal writes the format that was asked for.
                Dim bytes As Byte() = Encoding.UTF8.GetBytes(String.Join(Environment.NewLine, RenderLines()))
                output.Write(bytes, 0, bytes.Length)
            End If
        End Sub

        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim lines As List(Of String) = RenderLines()
            Dim nextLine As Integer = 0
            Using pd As New PrintDocument
                If Not String.IsNullOrEmpty(_printOptions.PrinterName) Then pd.PrinterSettings.PrinterName = _printOptions.PrinterName
                ' startPageN and endPageN are ignored, so the whole listing prints. Crystal limits
                ' printing to that page range unless both are 0. Here an nCopies below 1 still
                ' gives one copy.
                pd.PrinterSettings.Copies = CShort(Math.Max(1, nCopies))
                pd.PrinterSettings.Collate = collated
                pd.DefaultPageSettings.Landscape = (_printOptions.PaperOrientation = PaperOrientation.Landscape)
                pd.DocumentName = Title
                AddHandler pd.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Using f As New System.Drawing.Font("Arial", 9)
                            Dim y As Single = e.MarginBounds.Top
                            While nextLine < lines.Count AndAlso y + f.Height <= e.MarginBounds.Bottom
                                e.Graphics.DrawString(lines(nextLine), f, System.Drawing.Brushes.Black, e.MarginBounds.Left, y)
                                y += f.Height
                                nextLine += 1
                            End While
                        End Using
                        e.HasMorePages = nextLine < lines.Count
                    End Sub
                pd.Print()
            End Using
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _data.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class PrintOptions
        Public Property PrinterName As String = ""
        Public Property PaperOrientation As PaperOrientation = PaperOrientation.DefaultPaperOrientation
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    ''' <summary>Sections by index or name; a section the report never laid out is made on first use.</summary>
    Public Class Sections
        Inherits List(Of Section)

        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                ' An index past the end fills the list with new sections up to it, where Crystal
                ' throws for an index out of range. For example, index 2 on an empty list adds
                ' Section1 to Section3.
                While Count <= index
                    Add(New Section("Section" & (Count + 1)))
                End While
                Return MyBase.Item(index)
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Section
            Get
                ' An unknown name adds a new section rather than failing as Crystal does.
                Dim s As Section = Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
                If s Is Nothing Then
                    s = New Section(name)
                    Add(s)
                End If
                Return s
            End Get
        End Property
    End Class

    Public Class Section
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public ReadOnly Property Name As String
        Public Property SuppressSection As Boolean
        Public ReadOnly Property ReportObjects As New List(Of Object)
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New ParameterFieldDefinitions
        Public ReadOnly Property FormulaFields As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    End Class

    ''' <summary>Parameters in the order they were first given; by name or by position.</summary>
    Public Class ParameterFieldDefinitions
        Inherits List(Of ParameterFieldDefinition)

        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As ParameterFieldDefinition
            Get
                While Count <= index
                    Add(New ParameterFieldDefinition("Parameter" & (Count + 1)))
                End While
                Return MyBase.Item(index)
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ParameterFieldDefinition
            Get
                Dim p As ParameterFieldDefinition = Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
                If p Is Nothing Then
                    p = New ParameterFieldDefinition(name)
                    Add(p)
                End If
                Return p
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Implements IParameterField

        Public Sub New(ByVal name As String)
            _name = name
        End Sub
        Private ReadOnly _name As String
        Public ReadOnly Property Name As String Implements IParameterField.Name
            Get
                Return _name
            End Get
        End Property
        Public Property CurrentValue As Object Implements IParameterField.CurrentValue
    End Class

    Public Class Database
        Private ReadOnly _report As ReportDocument
        Friend Sub New(ByVal report As ReportDocument)
            _report = report
        End Sub
        Public ReadOnly Property Tables As New Tables(Me)
        Friend ReadOnly Property Report As ReportDocument
            Get
                Return _report
            End Get
        End Property
    End Class

    Public Class Tables
        Inherits List(Of Table)
        Private ReadOnly _db As Database
        Friend Sub New(ByVal db As Database)
            _db = db
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As Table
            Get
                ' As with sections, an index past the end creates tables named Table1, Table2 and
                ' so on, rather than throwing.
                While Count <= index
                    Add(New Table(_db, "Table" & (Count + 1)))
                End While
                Return MyBase.Item(index)
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Table
            Get
                Dim t As Table = Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
                If t Is Nothing Then
                    t = New Table(_db, name)
                    Add(t)
                End If
                Return t
            End Get
        End Property
    End Class

    Public Class Table
        Private ReadOnly _db As Database
        Friend Sub New(ByVal db As Database, ByVal name As String)
            _db = db
            Me.Name = name
        End Sub
        Public ReadOnly Property Name As String

        Public Sub SetDataSource(ByVal source As Object)
            Dim t As DataTable
            If TypeOf source Is DataTable Then
                t = DirectCast(source, DataTable).Copy()
            ElseIf TypeOf source Is DataSet Then
                t = DirectCast(source, DataSet).Tables(0).Copy()
            Else
                t = ReportDocument.TableFromEnumerable(DirectCast(source, IEnumerable), Name)
            End If
            t.TableName = Name
            _db.Report.AddTable(t)
        End Sub
    End Class

End Namespace
