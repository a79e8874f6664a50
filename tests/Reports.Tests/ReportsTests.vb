Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports VALRENO.Utilities
Imports VALRENO.Utilities.PDFClass
Imports Xunit

Public Class ReportsTests
    Implements IDisposable
    ''' <summary>
    ''' Each test instance gets its own folder under the temp path, so runs don't share template or
    ''' output files; the constructor creates it and Dispose deletes it with everything inside.
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "ReportsTests_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' Extracts one page's text with the pdftotext command-line tool: "-f" and "-l" give the first
    ''' and last page, and the trailing "-" sends the text to standard output. The output is read to
    ''' the end before WaitForExit so a full pipe buffer can't stall the child process.
    ''' </summary>
    Private Shared Function PdfText(ByVal file As String, Optional ByVal page As Integer = 1) As String
        Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-f " & page & " -l " & page & " """ & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return text
    End Function

    <Fact>
    Public Sub PDFManagerFillsTemplateFieldsFromRowAndParameters()
        Dim template As String = Path.Combine(dir, "F499R3_rev1911.pdf")
        ' Writes a fillable template with three fields. The "NotOnTheForm" column has no matching
        ' field, and the null exception check after the first add shows such a column is passed
        ' over.
        BlankForms.Program.WriteForm(template, "F499R3_rev1911.pdf", New List(Of String) From {"CompanyName", "TaxYear", "EFSigned"})
        Dim doc As New PrintDocumentInfo
        doc.template = template
        doc.data = New DataTable
        doc.data.Columns.Add("CompanyName")
        doc.data.Columns.Add("NotOnTheForm")
        doc.data.Rows.Add("ACME STORES", "x")
        ' TaxYear is given twice, and the asserts expect "1" on the page and not "0", so the last
        ' entry with a key wins.
        doc.parameters.Add("TaxYear", "0")
        doc.parameters.Add("TaxYear", "1")
        doc.parameters.Add("WatermarkIEL", "NOT FILED")
        Dim mgr As New PDFManager
        mgr.AddDocument(doc)
        Assert.Null(mgr.returnedException)
        ' Index 2 is the watermark entry, so the second copy of the same document gets an
        ' evaluation stamp instead of "NOT FILED". Page 1 must still show "NOT FILED", so the
        ' first AddDocument call does not depend on later edits to doc.
        doc.parameters.RemoveAt(2)
        doc.evaluation = True
        mgr.AddDocument(doc)
        Dim result As String = Path.Combine(dir, "out.pdf")
        mgr.Save(result)
        Assert.Null(mgr.returnedException)

        ' Two pages, one per AddDocument, with no form fields left means the filled values were
        ' flattened into page content.
        Dim reader As New iTextSharp.text.pdf.PdfReader(result)
        Assert.Equal(2, reader.NumberOfPages)
        Assert.Empty(reader.AcroFields.Fields)
        Dim text As String = PdfText(result)
        Assert.Contains("ACME STORES", text)
        ' Whitespace is stripped before matching because the stamp text may come out of pdftotext
        ' spaced or split across lines.
        Assert.Contains("NOTFILED", String.Concat(text.Where(Function(c) Not Char.IsWhiteSpace(c))))
        Assert.Contains("EVALUATIONCOPY", String.Concat(PdfText(result, 2).Where(Function(c) Not Char.IsWhiteSpace(c))))
        ' Wrapping the year in line feeds matches it as a line of its own, so a digit inside other
        ' text doesn't count.
        Assert.Contains(vbLf & "1" & vbLf, text)
        Assert.DoesNotContain(vbLf & "0" & vbLf, text)
    End Sub

    <Fact>
    Public Sub PDFManagerReturnsErrorsInsteadOfThrowing()
        Dim doc As New PrintDocumentInfo
        ' The template folder doesn't exist, so AddDocument records a FileNotFoundException in
        ' returnedException instead of throwing. Save with no pages then records an
        ' InvalidOperationException in its place.
        doc.template = dir & "\Templates\Missing.pdf"
        Dim mgr As New PDFManager
        mgr.AddDocument(doc)
        Assert.IsType(Of FileNotFoundException)(mgr.returnedException)
        mgr.Save(Path.Combine(dir, "none.pdf"))
        Assert.IsType(Of InvalidOperationException)(mgr.returnedException)
    End Sub

    Private Class rptSample
        Inherits ReportClass
        ''' <summary>
        ''' ReportClass loads its layout from the embedded resource named here; the setter ignores
        ''' assignments, so the name stays fixed.
        ''' </summary>
        Public Overrides Property ResourceName As String
            Get
                Return "rptSample.rpt"
            End Get
            Set(value As String)
            End Set
        End Property
    End Class

    Private Shared Function SampleReport() As rptSample
        Dim ds As New DataSet
        Dim t As DataTable = ds.Tables.Add("tblErrors")
        t.Columns.Add("SocialSecurityNo")
        t.Columns.Add("ErrorMessage")
        t.Rows.Add("123456789", "Missing name")
        t.Rows.Add("987654321", "Bad amount")
        Dim rpt As New rptSample
        rpt.SetDataSource(ds)
        ' Parameter 0 is the first parameter the layout declares, and the export test expects its
        ' value in the output next to the table rows.
        rpt.SetParameterValue(0, "ACME STORES")
        Return rpt
    End Function

    <Theory>
    <InlineData(ExportFormatType.PortableDocFormat)>
    <InlineData(ExportFormatType.Text)>
    Public Sub ReportExportsItsRowsAndParameters(ByVal format As ExportFormatType)
        ' Both formats are written to the same file name; the text export is read directly, while
        ' the PDF goes through pdftotext.
        Dim file As String = Path.Combine(dir, "report.out")
        SampleReport().ExportToDisk(format, file)
        Dim text As String = If(format = ExportFormatType.Text, IO.File.ReadAllText(file), PdfText(file))
        Assert.Contains("rptSample", text)
        Assert.Contains("ACME STORES", text)
        Assert.Contains("ErrorMessage: Bad amount", text)
        Assert.Contains("SocialSecurityNo: 123456789", text)
    End Sub

    <Fact>
    Public Sub ReportPreviewShowsTheReportRows()
        ' The second argument becomes the window title, and the viewer's ShownText is expected to
        ' hold the rendered rows.
        Using preview As New ReportPreview(SampleReport(), "Import Errors")
            Assert.Equal("Import Errors", preview.Text)
            Assert.Contains("ErrorMessage: Missing name", preview.Viewer.ShownText)
        End Using
    End Sub
End Class
