Imports System.Data.OleDb
Public Class frmBankAccounts
    Dim TaxReturn As Object
    Dim Connection As OleDbConnection
    Dim EntityID As Integer
    Dim thePayeeID As Integer

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Commit the account still typed in the grid's cell (Save clicked without Enter). Mono's grid adds
        ' an unbound row after each account it commits, where the next one is typed: that row gets its item
        ' in the binding source first, or the commit fails and the account is lost. Then commit every row
        ' still being edited or added into the table, or the loop and Update below would miss it (Mono's
        ' grid can leave the row it added pending while another is current).
        If Me.TblPayeesAcctsDataGridView.IsCurrentCellInEditMode AndAlso Me.TblPayeesAcctsDataGridView.CurrentRow.DataBoundItem Is Nothing Then Me.TblPayeesAcctsBindingSource.AddNew()
        Me.TblPayeesAcctsDataGridView.EndEdit()
        For Each v As DataRowView In Me.TblPayeesAcctsBindingSource.List : v.EndEdit() : Next

        For Each nRow As dsClientData.tblPayeesAcctsRow In DsClientData.tblPayeesAccts.Select("", "", DataViewRowState.CurrentRows)
            ' The grid shows no PayeeID column, so rows added there get it only here. Mono's grid also
            ' commits its empty new row: an added row with no number is no account and is dropped.
            nRow.PayeeID = thePayeeID
            If nRow.RowState = DataRowState.Added AndAlso nRow("AcctNumber").ToString() = "" Then nRow.Delete()
        Next
        Me.TblPayeesAcctsTableAdapter.Update(DsClientData.tblPayeesAccts)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.TblPayeesAcctsBindingSource.CancelEdit()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Sub New(ByVal theTaxReturn As Object, ByVal PayeeID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn
        thePayeeID = PayeeID
        If MyHostType = ReturnType.ANNUAL Then
            With CType(theTaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        ElseIf MyHostType = ReturnType.PARENT Then
            With CType(theTaxReturn, InformativeTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        Else
            With CType(theTaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        End If
        LoadForm()

    End Sub
    Private Sub LoadForm()
        ' Point the adapter at the open return's file before Fill. ClearBeforeFill empties the
        ' table first, so rows from an earlier fill never remain.
        TblPayeesAcctsTableAdapter.Connection = Connection
        TblPayeesAcctsTableAdapter.Fill(DsClientData.tblPayeesAccts, thePayeeID)

        TblPayeesAcctsBindingSource.EndEdit()
    End Sub

End Class
