''' <summary>
''' The import batches of one form (ImportType "480.6A" to "480.6D"): deleting a batch removes
''' its returns, the payees it added that no return uses any more, and its log row.
''' </summary>
Public Class frmImportBatch
    Inherits System.Windows.Forms.Form

    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer
    Private DsImport As New dsImport
    Private TblImportLogTableAdapter As New dsImportTableAdapters.tblImportLogTableAdapter
    Friend WithEvents TblImportLogDataGridView As DataGridView
    Private WithEvents btnDelete As Button
    Private WithEvents btnClose As Button
    Private Deleted As Boolean

    Public Sub New(ByVal theTaxReturn As Object, ByVal FormType As String)
        GetReturnFile(theTaxReturn, Connection, EntityID)
        Me.Text = "Import Batches " & FormType
        Me.Size = New Size(520, 320)
        Me.StartPosition = FormStartPosition.CenterParent
        TblImportLogDataGridView = NewGrid(DsImport.tblImportLog, "ImportID|Batch", "ImportCount|Records", "ImportDateTime|Date")
        TblImportLogDataGridView.ReadOnly = True
        TblImportLogDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.Controls.Add(TblImportLogDataGridView)
        Dim buttons() As Button = AddButtons(Me, "Close", "Delete")
        btnClose = buttons(0)
        btnDelete = buttons(1)
        Try
            TblImportLogTableAdapter.Connection = Connection
            TblImportLogTableAdapter.Fill(DsImport.tblImportLog, FormType)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        If TblImportLogDataGridView.SelectedRows.Count = 0 Then Exit Sub
        If MsgBox("Delete the selected batches and their returns?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) <> MsgBoxResult.Yes Then Exit Sub
        Try
            For Each gridRow As DataGridViewRow In TblImportLogDataGridView.SelectedRows
                Dim row As dsImport.tblImportLogRow = CType(CType(gridRow.DataBoundItem, DataRowView).Row, dsImport.tblImportLogRow)
                TblImportLogTableAdapter.DeleteF4806XBatch(row.ImportID)
                TblImportLogTableAdapter.DeletePayeesBatch(row.ImportID)
                TblImportLogTableAdapter.DeleteBatch(row.ImportID)
                row.Delete()
            Next
            DsImport.tblImportLog.AcceptChanges()
            Deleted = True
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.DialogResult = If(Deleted, DialogResult.OK, DialogResult.Cancel)
    End Sub
End Class
