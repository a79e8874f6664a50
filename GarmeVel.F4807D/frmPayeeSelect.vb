''' <summary>
''' New 480.7D forms for payees already on file: each ticked payee gets a blank form; with one
''' payee ticked, its form opens in the editor.
''' </summary>
Public Class frmPayeeSelect
    ''' <summary>
    ''' Kept so btnAdd can clear the host's panel and open the editor for the same return.
    ''' </summary>
    Dim TaxReturn As Object
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer
    ''' <summary>
    ''' Holds the last Select All action, so the first click ticks every row and the next click
    ''' unticks every row, whatever the single boxes show.
    ''' </summary>
    Dim selectAllRecords As Boolean = False

    Sub New(ByVal theTaxReturn As Object)
        InitializeComponent()
        TaxReturn = theTaxReturn
        Connection = MyConnection(theTaxReturn)
        EntityID = MyEntityID(theTaxReturn)
        Try
            TblPayeesTableAdapter.Connection = Connection
            ' If the fill fails, the error is reported and the dialog opens with an empty grid.
            TblPayeesTableAdapter.Fill(DsClientData.tblPayees, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
    End Sub

    Private Sub EmployeeSearchTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeeSearchTextBox.TextChanged
        ' Quotes are doubled only for the number branch. The name branch escapes the raw text
        ' itself. For example, "58" gives "SocialSecurityNo LIKE '58*'" and "ANA" gives "Name LIKE
        ' '*ANA*'". Anything IsNumeric accepts, not only plain digits, takes the number branch.
        Dim searchText As String = EmployeeSearchTextBox.Text.Replace("'", "''")
        If searchText = "" Then
            TblPayeesBindingSource.Filter = Nothing
        ElseIf IsNumeric(searchText) Then
            TblPayeesBindingSource.Filter = "SocialSecurityNo LIKE '" & searchText & "*'"
        Else
            TblPayeesBindingSource.Filter = "Name LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(EmployeeSearchTextBox.Text) & "*'"
        End If
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        selectAllRecords = Not selectAllRecords
        ' Only the rows the grid currently shows are changed, so payees hidden by the search stay
        ' as they were.
        For Each row As DataGridViewRow In TblPayeesDataGridView.Rows
            row.Cells(optSelect.Index).Value = selectAllRecords
        Next
    End Sub

    ''' <summary>The payees ticked in the grid.</summary>
    Friend Function SelectedPayeeIDs() As List(Of Integer)
        ' Commits a checkbox still in edit; without this, the last tick would not be in the cell's
        ' Value.
        TblPayeesDataGridView.EndEdit()
        Dim ids As New List(Of Integer)
        For Each row As DataGridViewRow In TblPayeesDataGridView.Rows
            ' An unset cell is Nothing and counts as unticked.
            If CBool(If(row.Cells(optSelect.Index).Value, False)) Then ids.Add(CType(row.DataBoundItem, DataRowView)("PayeeID"))
        Next
        Return ids
    End Function

    ''' <summary>Writes one blank form per payee and returns the new forms' keys.</summary>
    Friend Function AddForms(ByVal payeeIDs As List(Of Integer)) As List(Of Integer)
        Dim added As New List(Of Integer)
        Dim ds As New dsClientData
        Dim ta As New dsClientDataTableAdapters.tblF4807DTableAdapter
        ta.Connection = Connection
        Dim wasClosed As Boolean = Connection.State <> ConnectionState.Open
        If wasClosed Then Connection.Open()
        Try
            For Each id As Integer In payeeIDs
                ' Each payee gets a new row with both flags False and no other fields set.
                Dim form As dsClientData.tblF4807DRow = ds.tblF4807D.NewtblF4807DRow
                form.EntityID = EntityID
                form.PayeeID = id
                form.EFiled = False
                form.F4807DDup = False
                ds.tblF4807D.AddtblF4807DRow(form)
                ' Rows added in earlier passes were accepted by their own Update, so each call
                ' inserts only the new row.
                ta.Update(ds.tblF4807D)
                ' The connection stays open across the whole loop, so @@IDENTITY is read in the
                ' same session as the insert the adapter just made.
                added.Add(CInt(New OleDb.OleDbCommand("SELECT @@IDENTITY", Connection).ExecuteScalar()))
            Next
        Finally
            If wasClosed Then Connection.Close()
        End Try
        Return added
    End Function

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' With nothing ticked, no form is written and the dialog still closes with OK.
            Dim added As List(Of Integer) = AddForms(SelectedPayeeIDs())
            ' Only a single new form opens in the editor; with two or more, the forms are saved
            ' and the dialog just closes.
            If added.Count = 1 Then
                CloseAllOpenedForms(TaxReturn)
                OpenaForm(TaxReturn, New frmF4807D(TaxReturn, added(0)))
            End If
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
