' Stand-in for the official blank PDF forms the print code fills (not in the repo): for each list of
' field names (<TemplateFileName>.fields, one name a line) it writes <TemplateFileName>, a Letter-size
' PDF with the template's name on top and one text field per name, laid out in rows, each with its
' name as a small label.
' Usage: BlankForms <output folder> <list.fields> [<list.fields> ...]
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Public Module Program
    Private Const Columns As Integer = 4
    Private Const Margin As Single = 36
    Private Const RowHeight As Single = 26
    Private Const FieldHeight As Single = 14

    Function Main(ByVal args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("Usage: BlankForms <output folder> <list.fields> ...")
            Return 1
        End If
        Dim outDir As String = args(0).Replace("\"c, Path.DirectorySeparatorChar)
        Directory.CreateDirectory(outDir)
        For i As Integer = 1 To args.Length - 1
            Dim name As String = Path.GetFileNameWithoutExtension(args(i))
            Dim fields As New List(Of String)
            For Each line As String In File.ReadAllLines(args(i))
                Dim f As String = line.Trim()
                If f <> "" AndAlso Not fields.Contains(f) Then fields.Add(f)
            Next
            WriteForm(Path.Combine(outDir, name), name, fields)
            Console.WriteLine("BlankForms: " & name & " (" & fields.Count & " fields)")
        Next
        Return 0
    End Function

    Sub WriteForm(ByVal fileName As String, ByVal title As String, ByVal fields As List(Of String))
        Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
            Dim doc As New Document(PageSize.LETTER, Margin, Margin, Margin, Margin)
            Dim writer As PdfWriter = PdfWriter.GetInstance(doc, fs)
            doc.Open()
            Dim labelFont As New Font(Font.HELVETICA, 6)
            Dim titleFont As New Font(Font.HELVETICA, 12, Font.BOLD)
            Dim cellWidth As Single = (PageSize.LETTER.Width - 2 * Margin) / Columns
            Dim top As Single = PageSize.LETTER.Height - Margin
            ColumnText.ShowTextAligned(writer.DirectContent, Element.ALIGN_LEFT, New Phrase(title, titleFont), Margin, top - 12, 0)
            Dim y As Single = top - 24
            For i As Integer = 0 To fields.Count - 1
                Dim col As Integer = i Mod Columns
                If col = 0 Then
                    y -= RowHeight
                    If y < Margin Then
                        doc.NewPage()
                        y = top - RowHeight
                    End If
                End If
                Dim x As Single = Margin + col * cellWidth
                ColumnText.ShowTextAligned(writer.DirectContent, Element.ALIGN_LEFT, New Phrase(fields(i), labelFont), x, y + FieldHeight + 2, 0)
                Dim tf As New TextField(writer, New Rectangle(x, y, x + cellWidth - 6, y + FieldHeight), fields(i))
                tf.FontSize = 8
                tf.BorderWidth = 0.5F
                tf.BorderColor = BaseColor.Gray
                writer.AddAnnotation(tf.GetTextField())
            Next
            doc.Close()
        End Using
    End Sub
End Module
