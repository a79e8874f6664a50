Imports System.IO

''' <summary>
''' Exports the entity's 499R-2c/W-2c forms (the report table tblF499R2cW2c_rpt) to a
''' tab-delimited text file with a header line of column names.
''' </summary>
Public Class frmExport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a two-button dialog in code. Export asks for a file name, then ExportTo loads the
    ''' report rows for the return's entity through its connection and writes them out. Success sets
    ''' an OK result, which closes the dialog when it is shown modally. Any failure goes to
    ''' MyErrorHandler and leaves the dialog open. Close sets Cancel.
    ''' </summary>
    Private TaxReturn As Object
    Friend WithEvents btnExport As New Button With {.Text = "Export...", .Location = New Point(12, 12), .Size = New Size(120, 28)}
    Friend WithEvents btnClose As New Button With {.Text = "Close", .Location = New Point(140, 12), .Size = New Size(120, 28)}

    Public Sub New(ByVal theTaxReturn As Object)
        TaxReturn = theTaxReturn
        Me.Text = "Export 499R-2c/W-2c"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(272, 52)
        Me.Controls.AddRange(New Control() {btnExport, btnClose})
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim dlg As New SaveFileDialog With {.FileName = "ExportF499R2cW2c.txt", .Filter = "Text (*.txt)|*.txt"}
        If dlg.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            ExportTo(dlg.FileName)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
    End Sub

    Friend Sub ExportTo(ByVal FileName As String)
        Dim ds As New dsClientData
        Dim ta As New dsClientDataTableAdapters.tblF499R2cW2c_rptTableAdapter
        ' TaxReturn is typed Object, so FileConnection and EntityID are resolved late-bound at run
        ' time from whatever return object was passed in.
        ta.Connection = TaxReturn.FileConnection
        ta.Fill(ds.tblF499R2cW2c_rpt, TaxReturn.EntityID)
        Using w As New StreamWriter(FileName)
            w.WriteLine(String.Join(vbTab, (From c As DataColumn In ds.tblF499R2cW2c_rpt.Columns Select c.ColumnName)))
            For Each r As DataRow In ds.tblF499R2cW2c_rpt.Rows
                ' Convert.ToString turns DBNull into an empty string, so a null field still yields
                ' an empty column between tabs.
                w.WriteLine(String.Join(vbTab, (From v In r.ItemArray Select Convert.ToString(v))))
            Next
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
