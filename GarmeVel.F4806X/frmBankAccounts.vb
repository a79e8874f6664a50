''' <summary>
''' The bank accounts of one payee: add, change and remove, saved to tblPayeesAccts.
''' </summary>
Public Class frmBankAccounts
    Inherits System.Windows.Forms.Form

    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer
    Private PayeeID As Integer
    Private DsClientData As New dsClientData
    Private WithEvents TblPayeesAcctsTableAdapter As New dsClientDataTableAdapters.tblPayeesAcctsTableAdapter
    Friend WithEvents TblPayeesAcctsDataGridView As DataGridView
    Private WithEvents btnSave As Button
    Private WithEvents btnCancel As Button

    Public Sub New(ByVal theTaxReturn As Object, ByVal thePayeeID As Integer)
        ' The Connection passed here is the one given to the table adapter below, before Fill
        ' runs.
        GetReturnFile(theTaxReturn, Connection, EntityID)
        PayeeID = thePayeeID
        Me.Text = "Bank Accounts"
        Me.Size = New Size(480, 320)
        Me.StartPosition = FormStartPosition.CenterParent
        TblPayeesAcctsDataGridView = NewGrid(DsClientData.tblPayeesAccts, "AcctNumber|Account Number", "AcctDesc|Description")
        Me.Controls.Add(TblPayeesAcctsDataGridView)
        Dim buttons() As Button = AddButtons(Me, "Cancel", "Save")
        btnCancel = buttons(0)
        btnSave = buttons(1)
        ' New rows typed into the grid take this payee's ID by default, although no PayeeID column
        ' is shown.
        DsClientData.tblPayeesAccts.PayeeIDColumn.DefaultValue = PayeeID
        Try
            TblPayeesAcctsTableAdapter.Connection = Connection
            ' PayeeID is passed to Fill as a parameter. If loading fails, the error goes to
            ' ErrorHandler and the form still opens.
            TblPayeesAcctsTableAdapter.Fill(DsClientData.tblPayeesAccts, PayeeID)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Try
            ' Commits the cell still being edited, so its value is in the row before the binding
            ' commit and Update.
            TblPayeesAcctsDataGridView.EndEdit()
            ' The row being typed stays pending in the grid's binding until committed here.
            BindingContext(DsClientData.tblPayeesAccts).EndCurrentEdit()
            TblPayeesAcctsTableAdapter.Update(DsClientData.tblPayeesAccts)
            ' This is reached only if Update did not throw, so a failed save keeps the dialog
            ' open.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        ' Nothing is written back, so edits made in the grid are not saved.
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
