''' <summary>
''' The 480.7C import batches; deleting one removes its forms, its payees and the log row.
''' </summary>
Public Class frmImportBatch

    Dim TaxReturn As Object
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer
    ''' <summary>
    ''' Set once any batch has been deleted, so that closing the dialog can report the change to the
    ''' caller.
    ''' </summary>
    Dim refreshParent As Boolean = False

    Public Sub New(ByVal theTaxReturn As Object)
        InitializeComponent()
        Me.TaxReturn = theTaxReturn
        ' The host type decides the cast. A return object of another type fails the implicit
        ' conversion at run time.
        If MyHostType = ReturnType.ANNUAL Then
            Dim annualTR As AnnualTaxReturn = theTaxReturn
            Connection = annualTR.FileConnection
            EntityID = annualTR.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim informativeTR As InformativeTaxReturn = theTaxReturn
            Connection = informativeTR.FileConnection
            EntityID = informativeTR.EntityID
        Else
            Dim IELTR As IELTaxReturn = theTaxReturn
            Connection = IELTR.FileConnection
            EntityID = IELTR.EntityID
        End If
        LoadData()
    End Sub

    Private Sub LoadData()
        Try
            Me.TblImportLogTableAdapter.Connection = Connection
            ' Only import log rows tagged "480.7C" are loaded, so batches from other forms never
            ' appear here.
            Me.TblImportLogTableAdapter.Fill(Me.DsImport.tblImportLog, "480.7C")
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
    End Sub

    Private Sub TblImportLogDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblImportLogDataGridView.CellClick
        ' A header click has RowIndex -1, and clicks in any other column are ignored.
        If e.ColumnIndex = Me.btnDeleteBatch.Index AndAlso e.RowIndex >= 0 Then
            Dim bnum As Integer = CInt(TblImportLogDataGridView.Rows(e.RowIndex).Cells(DsImport.tblImportLog.ImportIDColumn.ColumnName).Value)
            If MsgBox(String.Format("Are you sure you want to delete batch number {0}?", bnum), _
                        MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                If MsgBox("All information regarding these payees including their forms " & _
                          "will be lost and can not be recovered. Do you want to continue?", MsgBoxStyle.OkCancel, _
                          My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                    Try
                        ' The three deletes run as separate calls with no transaction. If a later
                        ' one throws, the earlier deletes stay done and the grid is not reloaded.
                        TblImportLogTableAdapter.DeleteF4807CBatch(bnum)
                        TblImportLogTableAdapter.DeletePayeeBatch(bnum)
                        TblImportLogTableAdapter.DeleteBatch(bnum)
                        ' Refilling drops the deleted batch from the grid.
                        LoadData()
                        refreshParent = True
                    Catch ex As Exception
                        MyErrorHandler(ex)
                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' OK is returned only when at least one delete fully succeeded. Otherwise the caller gets
        ' Cancel, even after failed attempts.
        Me.DialogResult = If(refreshParent, Windows.Forms.DialogResult.OK, Windows.Forms.DialogResult.Cancel)
        Me.Close()
    End Sub
End Class
