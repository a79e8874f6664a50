''' <summary>
''' A dialog that lists W2 import batches from the tax return's file database and lets the user
''' delete a whole batch. The constructor takes the connection and entity from the return according
''' to the host type, then fills the grid. A delete uses that same connection, reloads the grid and
''' sets a flag. That flag decides the dialog result when the form closes.
''' </summary>
Public Class frmImportBatch

    Dim TaxReturn As Object
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer
    Dim refreshParent As Boolean = False

    Public Sub New(ByVal theTaxReturn As Object)
        InitializeComponent()
        Me.TaxReturn = theTaxReturn
        ' The object passed in must match the host type for the cast to succeed. Any host type
        ' other than ANNUAL or PARENT is treated as an IELTaxReturn.
        If MyHostType = ReturnType.ANNUAL Then
            Dim annualTR As AnnualTaxReturn = theTaxReturn
            Connection = annualTR.FileConnection
            EntityID = annualTR.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim PayrollTR As PayrollTaxReturn = theTaxReturn
            Connection = PayrollTR.FileConnection
            EntityID = PayrollTR.EntityID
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
            Me.TblImportLogTableAdapter.Fill(Me.DsImport.tblImportLog, "W2")
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
    End Sub
    Private Sub TblImportLogDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblImportLogDataGridView.CellClick
        ' Only clicks in the delete button column on data rows act; header clicks have RowIndex
        ' -1.
        If e.ColumnIndex = Me.btnDeleteBatch.Index AndAlso e.RowIndex >= 0 Then
            Dim bnum As Integer = CInt(TblImportLogDataGridView.Rows(e.RowIndex).Cells(DsImport.tblImportLog.ImportIDColumn.ColumnName).Value)
            If MsgBox(String.Format("Are you sure you want to delete batch number {0}?", bnum), _
                        MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                If MsgBox("All information regarding these payees including any payments made " & _
                          "will be lost and can not be recovered. Do you want to continue?", MsgBoxStyle.OkCancel, _
                          My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                    Me.TblImportLogTableAdapter.Connection = Connection
                    Try
                        ' Detail rows go first, then employee rows, then the batch row itself. An
                        ' exception stops the remaining deletes and skips both the reload and the
                        ' flag.
                        TblImportLogTableAdapter.DeleteW2Batch(bnum)
                        TblImportLogTableAdapter.DeleteEmployeeW2Batch(bnum)
                        TblImportLogTableAdapter.DeleteBatch(bnum)
                        LoadData()
                        ' Records that data changed, so closing reports OK to the caller.
                        refreshParent = True
                    Catch ex As Exception
                        MyErrorHandler(ex)
                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Returns OK once any batch has been deleted, otherwise Cancel.
        If refreshParent = True Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If

        Me.Close()
    End Sub


End Class
