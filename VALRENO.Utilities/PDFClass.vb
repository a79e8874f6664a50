Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Namespace PDFClass

    ''' <summary>
    ''' Name/value pairs for a document's form fields. The same name may be added more than once;
    ''' the last value added wins.
    ''' </summary>
    Public Class ParameterCollection
        Inherits List(Of KeyValuePair(Of String, String))

        ''' <summary>
        ''' Adds the pair without checking for an existing name. In Fill, a name that matches no
        ''' form field but starts with "Watermark" becomes watermark text.
        ''' </summary>
        Public Overloads Sub Add(ByVal name As String, ByVal value As String)
            MyBase.Add(New KeyValuePair(Of String, String)(name, value))
        End Sub
    End Class

    ''' <summary>
    ''' One filled form: the blank PDF template, a data table whose first row holds a value per
    ''' field (column name = field name), extra field values in parameters, and whether the copy is
    ''' marked as an evaluation copy.
    ''' </summary>
    Public Class PrintDocumentInfo
        ''' <summary>
        ''' Backslashes are turned into "/" on systems that use that separator; Fill throws when the
        ''' path is empty or the file does not exist.
        ''' </summary>
        Public template As String
        ''' <summary>
        ''' Fill reads only row 0; Null cells are skipped, so those fields keep their template
        ''' value, and parameters override same-named columns.
        ''' </summary>
        Public data As DataTable
        ''' <summary>
        ''' When True, EvaluationText is stamped after any named watermarks.
        ''' </summary>
        Public evaluation As Boolean
        Public parameters As New ParameterCollection
    End Class

    ''' <summary>
    ''' Fills PDF templates and joins them into one document, then previews, prints or saves it.
    ''' Errors are not thrown: each call leaves them in returnedException (Nothing when it went well).
    ''' </summary>
    Public Class PDFManager
        ''' <summary>
        ''' Stamped diagonally on every page of documents with evaluation set.
        ''' </summary>
        Public Const EvaluationText As String = "EVALUATION COPY"

        Private _ex As Exception
        ''' <summary>
        ''' Filled PDF bytes of each added document, in call order. Nothing removes them, so each
        ''' Preview, Print or Save outputs every document added so far.
        ''' </summary>
        Private ReadOnly _filled As New List(Of Byte())

        Public ReadOnly Property returnedException() As Exception
            Get
                Return _ex
            End Get
        End Property

        Public Sub New()
        End Sub

        ''' <summary>Fills the document's template and appends it to the output.</summary>
        Public Sub AddDocument(ByVal document As PrintDocumentInfo)
            ' A failed fill appends nothing, so documents added later still join normally.
            _ex = Nothing
            Try
                ' Filling happens now, so template and field errors show up here rather than at
                ' output time.
                _filled.Add(Fill(document))
            Catch ex As Exception
                _ex = ex
            End Try
        End Sub

        ''' <summary>Writes the document to a temporary file and opens it with the system's PDF viewer.</summary>
        Public Sub Preview()
            _ex = Nothing
            Try
                ' Each call writes a new temporary file with a random name, and nothing here
                ' deletes it.
                Dim file As String = WriteTempFile()
                If IsUnix() Then
                    ' On Unix-like systems the viewer is found on PATH and started directly with
                    ' the quoted path, without a shell.
                    Dim opener As String = FindOnPath("xdg-open")
                    ' With no viewer installed the file stays in the temp folder.
                    If opener IsNot Nothing Then Process.Start(New ProcessStartInfo(opener, Quote(file)) With {.UseShellExecute = False})
                Else
                    ' Shell execution opens the file with whatever application is associated with
                    ' .pdf.
                    Process.Start(New ProcessStartInfo(file) With {.UseShellExecute = True})
                End If
            Catch ex As Exception
                _ex = ex
            End Try
        End Sub

        ''' <summary>Sends the document to the default printer.</summary>
        Public Sub Print()
            _ex = Nothing
            Try
                Dim file As String = WriteTempFile()
                If IsUnix() Then
                    Dim lp As String = FindOnPath("lp")
                    ' The exception is caught below, so the message ends up in returnedException.
                    If lp Is Nothing Then Throw New InvalidOperationException("No printing command (lp) is installed; use Save or Preview.")
                    Process.Start(New ProcessStartInfo(lp, Quote(file)) With {.UseShellExecute = False})
                Else
                    ' The "print" verb asks the associated application to print the file.
                    Process.Start(New ProcessStartInfo(file) With {.UseShellExecute = True, .Verb = "print", .CreateNoWindow = True})
                End If
            Catch ex As Exception
                _ex = ex
            End Try
        End Sub

        ''' <summary>Saves the document to fileName, or to a file the user picks when none is given.</summary>
        Public Sub Save(Optional ByVal fileName As String = Nothing)
            _ex = Nothing
            Try
                ' With no name, a cancelled dialog exits with returnedException Nothing and writes
                ' nothing.
                If String.IsNullOrEmpty(fileName) Then
                    Using dlg As New SaveFileDialog
                        dlg.Filter = "PDF files (*.pdf)|*.pdf"
                        dlg.DefaultExt = "pdf"
                        dlg.AddExtension = True
                        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
                        fileName = dlg.FileName
                    End Using
                End If
                ' Join throws when no document was added, and that message is kept in _ex.
                File.WriteAllBytes(LocalPath(fileName), Join())
            Catch ex As Exception
                _ex = ex
            End Try
        End Sub

        ''' <summary>
        ''' Column values go in first and parameters then overwrite them. Keys compare ordinally, so
        ''' names must match field names exactly, including case.
        ''' </summary>
        Private Function Fill(ByVal document As PrintDocumentInfo) As Byte()
            If String.IsNullOrEmpty(document.template) Then Throw New ArgumentException("The document has no template.")
            Dim templatePath As String = LocalPath(document.template)
            If Not File.Exists(templatePath) Then Throw New FileNotFoundException("Template not found: " & document.template, document.template)
            Dim values As New Dictionary(Of String, String)(StringComparer.Ordinal)
            If document.data IsNot Nothing AndAlso document.data.Rows.Count > 0 Then
                Dim row As DataRow = document.data.Rows(0)
                For Each c As DataColumn In document.data.Columns
                    If Not row.IsNull(c) Then values(c.ColumnName) = Convert.ToString(row(c))
                Next
            End If
            For Each p As KeyValuePair(Of String, String) In document.parameters
                values(p.Key) = p.Value
            Next

            ' Reading the template into memory avoids holding the file open while stamping.
            Dim reader As New PdfReader(File.ReadAllBytes(templatePath))
            Using ms As New MemoryStream
                Dim stamper As New PdfStamper(reader, ms)
                Dim fields As AcroFields = stamper.AcroFields
                Dim marks As New List(Of String)
                For Each v As KeyValuePair(Of String, String) In values
                    ' Names that match no field are dropped, except non-empty "Watermark..."
                    ' values, which are collected as marks.
                    If fields.Fields.ContainsKey(v.Key) Then
                        SetField(fields, v.Key, v.Value)
                    ElseIf v.Key.StartsWith("Watermark", StringComparison.OrdinalIgnoreCase) AndAlso v.Value <> "" Then
                        marks.Add(v.Value)
                    End If
                Next
                If document.evaluation Then marks.Add(EvaluationText)
                ' Flattening turns the fields into fixed page content, so the filled values
                ' survive the page copy in Join.
                stamper.FormFlattening = True
                For Each mark As String In marks
                    Watermark(stamper, reader, mark)
                Next
                ' Closing the stamper writes the finished PDF into ms, so it must happen before
                ' ToArray.
                stamper.Close()
                reader.Close()
                Return ms.ToArray()
            End Using
        End Function

        ''' <summary>
        ''' For a checkbox, the on state is the last appearance state other than "Off", or "Yes" if
        ''' there is none. Example: with states {"Off","On"}, the value "X" sets "On" and "0" sets
        ''' "Off". Other field types take the text as given.
        ''' </summary>
        Private Shared Sub SetField(ByVal fields As AcroFields, ByVal name As String, ByVal value As String)
            If fields.GetFieldType(name) = AcroFields.FIELD_TYPE_CHECKBOX Then
                Dim states As String() = fields.GetAppearanceStates(name)
                Dim onState As String = "Yes"
                For Each s As String In states
                    If s <> "Off" Then onState = s
                Next
                Dim checked As Boolean = (value = "1" OrElse value = "X" OrElse String.Equals(value, "True", StringComparison.OrdinalIgnoreCase) OrElse value = onState)
                fields.SetField(name, If(checked, onState, "Off"))
            Else
                fields.SetField(name, value)
            End If
        End Sub

        ''' <summary>
        ''' Each mark is drawn on every page in 48-point grey Helvetica Bold at 30% opacity, rotated
        ''' 45 degrees. Several marks share the same centre and overlap.
        ''' </summary>
        Private Shared Sub Watermark(ByVal stamper As PdfStamper, ByVal reader As PdfReader, ByVal text As String)
            Dim font As BaseFont = BaseFont.CreateFont(BaseFont.HELVETICA_BOLD, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
            For page As Integer = 1 To reader.NumberOfPages
                Dim size As Rectangle = reader.GetPageSizeWithRotation(page)
                Dim over As PdfContentByte = stamper.GetOverContent(page)
                ' SaveState and RestoreState keep the opacity and colour from affecting content
                ' stamped later.
                over.SaveState()
                Dim gs As New PdfGState
                gs.FillOpacity = 0.3F
                over.SetGState(gs)
                over.SetColorFill(BaseColor.Gray)
                over.BeginText()
                over.SetFontAndSize(font, 48)
                ' Centred on the rotated page size; for example a 612×792 page puts the text at
                ' 306,396.
                over.ShowTextAligned(Element.ALIGN_CENTER, text, size.Width / 2, size.Height / 2, 45)
                over.EndText()
                over.RestoreState()
            Next
        End Sub

        ''' <summary>All filled documents, one after the other, as one PDF.</summary>
        Private Function Join() As Byte()
            ' Throwing here makes Preview, Print and Save report an error when no document was
            ' added.
            If _filled.Count = 0 Then Throw New InvalidOperationException("There is no document to print.")
            Using ms As New MemoryStream
                Dim doc As New Document
                Dim writer As PdfWriter = PdfWriter.GetInstance(doc, ms)
                For Each pdf As Byte() In _filled
                    Dim reader As New PdfReader(pdf)
                    For page As Integer = 1 To reader.NumberOfPages
                        ' The size is set before NewPage, and the document is opened only after
                        ' the first size is set, so every copied page, including the first, keeps
                        ' its own size and rotation.
                        doc.SetPageSize(reader.GetPageSizeWithRotation(page))
                        If Not doc.IsOpen() Then doc.Open()
                        doc.NewPage()
                        writer.DirectContent.AddTemplate(writer.GetImportedPage(reader, page), 0, 0)
                    Next
                Next
                ' Close finishes writing into ms before its bytes are taken.
                doc.Close()
                Return ms.ToArray()
            End Using
        End Function

        Private Function WriteTempFile() As String
            ' Eight hex characters of a new GUID keep repeated calls from reusing a file name.
            Dim file As String = Path.Combine(Path.GetTempPath(), "GarmeVel_" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".pdf")
            IO.File.WriteAllBytes(file, Join())
            Return file
        End Function

        Private Shared Function IsUnix() As Boolean
            ' MacOSX counts as Unix here, so it also uses xdg-open and lp.
            Return Environment.OSVersion.Platform = PlatformID.Unix OrElse Environment.OSVersion.Platform = PlatformID.MacOSX
        End Function

        ''' <summary>A Windows-style path made usable where the separator is "/".</summary>
        Private Shared Function LocalPath(ByVal name As String) As String
            ' Only the separator changes; on Windows the name is returned unchanged.
            If Path.DirectorySeparatorChar = "/"c Then Return name.Replace("\"c, "/"c)
            Return name
        End Function

        Private Shared Function FindOnPath(ByVal command As String) As String
            ' Returns the full path in the first PATH folder that holds the command, skipping
            ' empty entries; returns Nothing when PATH is missing or no folder has it.
            For Each folder As String In If(Environment.GetEnvironmentVariable("PATH"), "").Split(Path.PathSeparator)
                If folder <> "" AndAlso File.Exists(Path.Combine(folder, command)) Then Return Path.Combine(folder, command)
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' The double quotes keep a path with spaces as one argument.
        ''' </summary>
        Private Shared Function Quote(ByVal file As String) As String
            Return """" & file & """"
        End Function
    End Class

End Namespace
