Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms

''' <summary>
''' A window that shows a report through the report viewer. The caller binds the data and the
''' parameters first, then calls Show or ShowDialog.
''' </summary>
Public Class ReportPreview
    Inherits Form

    Private ReadOnly _viewer As New CrystalReportViewer
    Private ReadOnly _report As ReportDocument

    Public Sub New(ByVal report As ReportDocument, ByVal title As String)
        _report = report
        Me.Text = title
        Me.Size = New Size(900, 700)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = True
        _viewer.Dock = DockStyle.Fill
        _viewer.DisplayGroupTree = False
        Me.Controls.Add(_viewer)
        _viewer.ReportSource = report
    End Sub

    Public ReadOnly Property Report() As ReportDocument
        Get
            Return _report
        End Get
    End Property

    Public ReadOnly Property Viewer() As CrystalReportViewer
        Get
            Return _viewer
        End Get
    End Property

End Class
