Imports System.Data.OleDb
''' <summary>
''' The print and numbering order of the 480.7D (tblSortSettings rows of TableName '480.7D'): the
''' left list holds the fields not chosen, the right one the chosen fields in sort order.
''' </summary>
Public Class frmSettings
    Dim Connection As OleDbConnection
    ''' <summary>
    ''' Key for this form's rows in tblSortSettings, used both when reading and when replacing them.
    ''' </summary>
    Const FormTable As String = "480.7D"
    ''' <summary>Fields both the prints (tblRptF4807D) and the numbering (tblF4807D with tblPayees) can sort by.</summary>
    Friend Shared ReadOnly SortFields() As String = {"Name", "SocialSecurityNo", "PayeeCode", "CustomerNo", "ControlNo"}

    Public Sub New(ByVal theTaxReturn As Object)
        InitializeComponent()
        Connection = MyConnection(theTaxReturn)
        Dim ds As New dsClientData
        Try
            ' Ordering by SortOrder makes the right list show the saved sort order.
            Dim da As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName = ? ORDER BY SortOrder", Connection)
            da.SelectCommand.Parameters.AddWithValue("TableName", FormTable)
            da.Fill(ds.tblSortSettings)
        Catch ex As Exception
            ' If the read fails, the error is reported, the right list stays empty and every
            ' SortField goes to the left list.
            MyErrorHandler(ex)
        End Try
        ' For example, saved Name then ControlNo give the right list Name, ControlNo. The left
        ' list then gets SocialSecurityNo, PayeeCode and CustomerNo. A saved name that is not in
        ' SortFields still shows on the right.
        For Each row As dsClientData.tblSortSettingsRow In ds.tblSortSettings.Rows
            lstSelected.Items.Add(row.FieldName)
        Next
        For Each f As String In SortFields
            If Not lstSelected.Items.Contains(f) Then lstOptions.Items.Add(f)
        Next
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If lstOptions.SelectedItem Is Nothing Then Exit Sub
        ' The field is appended, so it becomes the last sort key.
        lstSelected.Items.Add(lstOptions.SelectedItem)
        lstOptions.Items.Remove(lstOptions.SelectedItem)
    End Sub

    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If lstSelected.SelectedItem Is Nothing Then Exit Sub
        ' The field goes back to the end of the left list, not to its earlier place.
        lstOptions.Items.Add(lstSelected.SelectedItem)
        lstSelected.Items.Remove(lstSelected.SelectedItem)
    End Sub

    ''' <summary>Replaces the form's sort rows by the chosen fields, in their order.</summary>
    Friend Sub SaveSettings()
        ' Delete-then-insert replaces the whole set, so an empty right list removes every sort row
        ' for the form.
        Dim wasClosed As Boolean = Connection.State <> ConnectionState.Open
        If wasClosed Then Connection.Open()
        Try
            Dim del As New OleDbCommand("DELETE FROM tblSortSettings WHERE TableName = ?", Connection)
            del.Parameters.AddWithValue("TableName", FormTable)
            del.ExecuteNonQuery()
            For i As Integer = 0 To lstSelected.Items.Count - 1
                Dim ins As New OleDbCommand("INSERT INTO tblSortSettings (TableName, FieldName, SortOrder, Description) VALUES (?, ?, ?, ?)", Connection)
                ins.Parameters.AddWithValue("TableName", FormTable)
                ins.Parameters.AddWithValue("FieldName", CStr(lstSelected.Items(i)))
                ' SortOrder is 1-based: the third field in the list is stored as 3.
                ins.Parameters.AddWithValue("SortOrder", i + 1)
                ins.Parameters.AddWithValue("Description", CStr(lstSelected.Items(i)))
                ins.ExecuteNonQuery()
            Next
        Finally
            If wasClosed Then Connection.Close()
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            SaveSettings()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' On failure the dialog stays open, so the user can retry or cancel.
            MyErrorHandler(ex)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' No DialogResult is set; closing a modal dialog this way reports Cancel.
        Me.Close()
    End Sub
End Class
