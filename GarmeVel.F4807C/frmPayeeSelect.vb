' Shows the current entity's payees in a grid with a checkbox column, lets the user filter and
' check them, and adds one F4807C record per checked payee. The constructor takes the database
' connection and entity ID from the tax return, then fills the payee table. The add handler reuses
' that same connection for its inserts. When exactly one record was added, it opens that record in
' frmF4807C.
Imports System.windows.Forms.DataGridView
Imports System.Data.Oleddb

Public Class frmPayeeSelect

    Dim TaxReturn As Object
    Dim Connection As System.Data.OleDb.OleDbConnection
    Dim EntityID As Integer
    Dim selectAllRecords As Boolean = False

    ''' <summary>
    ''' The global MyHostType picks the tax return class to cast to, not the object's runtime type,
    ''' so the object passed in must match the current host type.
    ''' </summary>
    Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        If MyHostType = ReturnType.ANNUAL Then
            'Add any initialization after the InitializeComponent() call.
            Dim tax As AnnualTaxReturn = DirectCast(theTaxReturn, AnnualTaxReturn)
            Connection = tax.FileConnection
            EntityID = tax.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim tax As InformativeTaxReturn = DirectCast(theTaxReturn, InformativeTaxReturn)
            Connection = tax.FileConnection
            EntityID = tax.EntityID
        Else
            Dim tax As IELTaxReturn = DirectCast(theTaxReturn, IELTaxReturn)
            Connection = tax.FileConnection
            EntityID = tax.EntityID
        End If

        'Using the tax return's connection set the database connection
        Try
            TblPayeesTableAdapter.Connection = Connection
            ' Only payees of EntityID are loaded. If loading fails, the error goes to
            ' MyErrorHandler and construction continues.
            TblPayeesTableAdapter.Fill(Me.DsClientData.tblPayees, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
        ' The tax return is kept so that btnAdd can pass it to CloseAllOpenedForms, frmF4807C and
        ' OpenaForm.
        TaxReturn = theTaxReturn

    End Sub

    Private Sub TblPayeesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblPayeesDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' The filter is rebuilt on every key release. An empty box leaves the filter Nothing, which
    ''' shows all rows again.
    ''' </summary>
    Private Sub EmployeeSearchTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EmployeeSearchTextBox.KeyUp
        'Perform a search/filter on selected fields
        Dim tbTransactions As New GarmeVel.dsClientData.tblPayeesDataTable
        Dim filter As String = Nothing
        If EmployeeSearchTextBox.TextLength > 0 Then
            Dim searchText As String = EmployeeSearchTextBox.Text.Replace("'", "''")
            'Check to see if they entered an ID in this box or a Name
            Dim intSocial As Integer
            ' Numeric text matches the start of the social security number: typing 123 gives a
            ' filter of the column name followed by LIKE '123*'. Any other text matches names
            ' containing it.
            If Integer.TryParse(EmployeeSearchTextBox.Text, intSocial) Then
                filter = tbTransactions.SocialSecurityNoColumn.ColumnName & " LIKE '" & searchText & "*'"
            Else
                filter = tbTransactions.NameColumn.ColumnName & " LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(EmployeeSearchTextBox.Text) & "*'"
            End If
        End If
        TblPayeesBindingSource.Filter = filter
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        ' The flag alternates, so the first click checks every row and the next unchecks every
        ' row, whatever was ticked by hand in between.
        selectAllRecords = Not selectAllRecords
        Dim row As DataGridViewRow
        For Each row In TblPayeesDataGridView.Rows
            row.Cells("optSelect").Value = selectAllRecords
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Try
            Dim ta As New dsClientDataTableAdapters.tblF4807CTableAdapter
            Dim total As Integer = 0

            ta.Connection = Me.Connection

            ' The connection is left open so that SELECT @@IDENTITY runs on the same connection as
            ' the inserts and returns the last generated ID.
            If ta.Connection.State <> ConnectionState.Open Then
                ta.Connection.Open()
            End If

            ' Each checked row inserts one record with the entity ID, the payee ID and fixed
            ' default values, and total counts the inserts.
            For Each row As DataGridViewRow In TblPayeesDataGridView.Rows
                If CBool(row.Cells("optSelect").Value) Then
                    total = total + 1
                    'Add row
                    ta.Insert(EntityID, row.Cells(PayeeIDColummn.Index).Value, _
                    False, False, 0, 0, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, _
                    0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, "A", 0, "", False, Nothing, "")
                End If
            Next

            ' With exactly one insert, the new record is opened for editing. With zero or several
            ' inserts, the dialog just closes with OK.
            If total = 1 Then
                'Open the form with the only ID selected
                Dim cmd As New System.Data.OleDb.OleDbCommand("SELECT @@IDENTITY", ta.Connection)
                Dim ID As Long = cmd.ExecuteScalar
                CloseAllOpenedForms(TaxReturn)
                Dim frm As New frmF4807C(TaxReturn, CInt(ID))
                OpenaForm(TaxReturn, frm)
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Else
                'Only set the dialog result and close the form
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If

        Catch ex As Exception
            ' On an error the dialog stays open. Rows inserted before the error are not removed
            ' here.
            MyErrorHandler(ex)
        End Try

    End Sub

End Class
