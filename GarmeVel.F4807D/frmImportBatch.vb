Imports System.Data.OleDb
''' <summary>
''' The 480.7D import batches (tblImportLog rows of type 480.7D); deleting a batch removes its
''' forms and the payees it added that no 480.7D uses any longer.
''' </summary>
Public Class frmImportBatch
    ''' <summary>
    ''' Comes from the host's return and is not owned here: DeleteBatch opens it only if it finds it
    ''' closed, and closes it again afterwards.
    ''' </summary>
    Dim Connection As OleDbConnection
    Dim EntityID As Integer
    ''' <summary>
    ''' This table is the grid's data source, and LoadData refills it in place, so the binding
    ''' always shows the same object.
    ''' </summary>
    Friend ReadOnly Batches As New DataTable("tblImportLog")

    Public Sub New(ByVal theTaxReturn As Object)
        InitializeComponent()
        Connection = MyConnection(theTaxReturn)
        EntityID = MyEntityID(theTaxReturn)
        LoadData()
    End Sub

    Private Sub LoadData()
        Try
            ' Batches are filtered by import type only and listed in ascending ImportID order.
            Dim da As New OleDbDataAdapter("SELECT ImportID, ImportCount, ImportDateTime FROM tblImportLog WHERE ImportType = ? ORDER BY ImportID", Connection)
            da.SelectCommand.Parameters.AddWithValue("ImportType", "480.7D")
            ' The table is cleared before the fill, so a reload after a delete drops the deleted
            ' batch and repeats no rows.
            Batches.Clear()
            da.Fill(Batches)
            BatchesDataGridView.DataSource = Batches
        Catch ex As Exception
            ' If the query fails, the error is reported and the grid keeps whatever rows it had
            ' before.
            MyErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters: the forms go first, so the second statement then finds the batch's payees
    ''' unused and removes them. A payee of the batch stays only if some tblF4807D row, of any
    ''' entity, still names it. The log row goes last.
    ''' </summary>
    Friend Sub DeleteBatch(ByVal ImportID As Integer)
        Dim wasClosed As Boolean = Connection.State <> ConnectionState.Open
        If wasClosed Then Connection.Open()
        Try
            ' OleDb binds "?" by position, not by name, so EntityID must be added before ImportID
            ' to match both statements.
            For Each sql As String In New String() { _
                "DELETE FROM tblF4807D WHERE EntityID = ? AND PayeeID IN (SELECT PayeeID FROM tblPayees WHERE ImportID = ?)", _
                "DELETE FROM tblPayees WHERE EntityID = ? AND ImportID = ? AND PayeeID NOT IN (SELECT PayeeID FROM tblF4807D)"}
                Dim cmd As New OleDbCommand(sql, Connection)
                cmd.Parameters.AddWithValue("EntityID", EntityID)
                cmd.Parameters.AddWithValue("ImportID", ImportID)
                cmd.ExecuteNonQuery()
            Next
            ' The log row is removed by ImportID alone, whatever entity its forms belonged to.
            Dim del As New OleDbCommand("DELETE FROM tblImportLog WHERE ImportID = ?", Connection)
            del.Parameters.AddWithValue("ImportID", ImportID)
            del.ExecuteNonQuery()
        Finally
            If wasClosed Then Connection.Close()
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If BatchesDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim bnum As Integer = CInt(BatchesDataGridView.CurrentRow.Cells("ImportID").Value)
        If MsgBox(String.Format("Are you sure you want to delete batch number {0}?", bnum), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            Try
                ' Statements that ran before a failure stay applied, and the reload that follows
                ' shows what is left.
                DeleteBatch(bnum)
            Catch ex As Exception
                MyErrorHandler(ex)
            End Try
            LoadData()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
