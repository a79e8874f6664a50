' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (Crystal Reports runtime): shows the
' report's plain listing in a read-only multiline text box.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly _text As New System.Windows.Forms.TextBox
        Private _source As Object
        Private _zoom As Integer = 100

        Public Sub New()
            _text.Multiline = True
            _text.ReadOnly = True
            _text.ScrollBars = System.Windows.Forms.ScrollBars.Both
            _text.WordWrap = False
            _text.BackColor = System.Drawing.SystemColors.Window
            _text.Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9.0F)
            _text.Dock = System.Windows.Forms.DockStyle.Fill
            Controls.Add(_text)
            ' A read-only listing: entering the box leaves nothing selected.
            AddHandler _text.GotFocus, Sub() _text.Select(0, 0)
        End Sub

        ''' <summary>
        ''' These four flags are only stored in this stub and change nothing, since it draws no
        ''' toolbar, group tree or buttons; Crystal's viewer shows or hides those parts by them.
        ''' </summary>
        Public Property DisplayToolbar As Boolean = True
        Public Property DisplayGroupTree As Boolean
        Public Property ShowExportButton As Boolean = True
        Public Property ShowPrintButton As Boolean = True

        ''' <summary>The report shown (a ReportDocument).</summary>
        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                _source = value
                RefreshReport()
            End Set
        End Property

        ''' <summary>The listing as shown.</summary>
        Public ReadOnly Property ShownText As String
            Get
                Return _text.Text
            End Get
        End Property

        ''' <summary>
        ''' Here every positive value is a percentage of a 9-point monospace font, and zero or less
        ''' gives 100; Crystal's viewer instead reads 1 as fit page width and 2 as whole page.
        ''' </summary>
        Public Sub Zoom(ByVal percent As Integer)
            If percent <= 0 Then percent = 100
            _zoom = percent
            _text.Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9.0F * _zoom / 100)
        End Sub

        Public Sub RefreshReport()
            Dim rpt As ReportDocument = TryCast(_source, ReportDocument)
            _text.Text = If(rpt Is Nothing, "", String.Join(Environment.NewLine, rpt.RenderLines()))
        End Sub

        Public Sub PrintReport()
            Dim rpt As ReportDocument = TryCast(_source, ReportDocument)
            If rpt IsNot Nothing Then rpt.PrintToPrinter(1, True, 0, 0)
        End Sub

        Public Sub ExportReport()
            Dim rpt As ReportDocument = TryCast(_source, ReportDocument)
            If rpt Is Nothing Then Return
            Using dlg As New System.Windows.Forms.SaveFileDialog
                dlg.Filter = "PDF (*.pdf)|*.pdf|Text (*.txt)|*.txt"
                dlg.FileName = rpt.Title
                If dlg.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                    rpt.ExportToDisk(If(dlg.FilterIndex = 2, CrystalDecisions.Shared.ExportFormatType.Text, CrystalDecisions.Shared.ExportFormatType.PortableDocFormat), dlg.FileName)
                End If
            End Using
        End Sub
    End Class

End Namespace
