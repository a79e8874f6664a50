Imports System.Data.OleDb

''' <summary>
''' The order in which 480.7C forms are printed and given control numbers: the ticked fields, top
''' first, are saved in tblSortSettings under the table name '480.7C'; none ticked sorts by SSN.
''' </summary>
Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both LoadData and btnSave_Click filter tblSortSettings by this key, so saving replaces only
    ''' the 480.7C rows and leaves other forms' sort settings alone.
    ''' </summary>
    Private Const FormTable As String = "480.7C"
    ''' <summary>
    ''' Column 0 is the column name stored in FieldName and column 1 is the text shown in the list.
    ''' Description and FieldOf translate between the two, so each shown text must stay unique.
    ''' </summary>
    Private ReadOnly Fields As String(,) = {{"Name", "Payee name"}, {"SocialSecurityNo", "Social security number"}, {"ControlNo", "Control number"}, {"AcctNumber", "Account number"}}
    Dim TaxReturn As Object
    Dim Connection As OleDbConnection
    Friend WithEvents SortList As New CheckedListBox With {.Location = New Point(12, 28), .Size = New Size(260, 100), .CheckOnClick = True}
    Friend WithEvents btnUp As New Button With {.Text = "Up", .Location = New Point(280, 28), .Size = New Size(75, 23)}
    Friend WithEvents btnDown As New Button With {.Text = "Down", .Location = New Point(280, 57), .Size = New Size(75, 23)}
    Friend WithEvents btnSave As New Button With {.Text = "Save", .Location = New Point(199, 138), .Size = New Size(75, 23)}
    Friend WithEvents btnCancel As New Button With {.Text = "Cancel", .Location = New Point(280, 138), .Size = New Size(75, 23), .DialogResult = DialogResult.Cancel}

    ''' <summary>
    ''' MyHostType picks the cast, so a return of another type throws InvalidCastException. LoadData
    ''' runs last, once the list is already on the form.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)
        TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            Connection = CType(theTaxReturn, AnnualTaxReturn).FileConnection
        ElseIf MyHostType = ReturnType.PARENT Then
            Connection = CType(theTaxReturn, InformativeTaxReturn).FileConnection
        Else
            Connection = CType(theTaxReturn, IELTaxReturn).FileConnection
        End If
        Text = "Sort settings"
        ClientSize = New Size(367, 173)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Controls.Add(New Label With {.Text = "Sort 480.7C forms by (top first):", .Location = New Point(12, 9), .AutoSize = True})
        Controls.AddRange(New Control() {SortList, btnUp, btnDown, btnSave, btnCancel})
        CancelButton = btnCancel
        LoadData()
    End Sub

    ''' <summary>
    ''' A name not found in Fields comes back unchanged, so a saved column outside the table still
    ''' shows, under its own name.
    ''' </summary>
    Private Function Description(ByVal field As String) As String
        For i As Integer = 0 To Fields.GetUpperBound(0)
            If Fields(i, 0) = field Then Return Fields(i, 1)
        Next
        Return field
    End Function

    ''' <summary>
    ''' Unknown text passes through as it is, so such an item is saved back with the same FieldName
    ''' it was loaded with.
    ''' </summary>
    Private Function FieldOf(ByVal desc As String) As String
        For i As Integer = 0 To Fields.GetUpperBound(0)
            If Fields(i, 1) = desc Then Return Fields(i, 0)
        Next
        Return desc
    End Function

    ''' <summary>
    ''' Saved fields come first, ticked, in their order; the others follow unticked.
    ''' </summary>
    Private Sub LoadData()
        Dim ds As New dsClientData
        ' If the query fails, the error is shown and the list is built from Fields alone, with
        ' every item unticked.
        Try
            Dim da As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName = ? ORDER BY SortOrder", Connection)
            da.SelectCommand.Parameters.AddWithValue("TableName", FormTable)
            da.Fill(ds.tblSortSettings)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
        For Each row As dsClientData.tblSortSettingsRow In ds.tblSortSettings.Rows
            SortList.Items.Add(Description(row.FieldName), True)
        Next
        ' Contains compares the shown text, so saved fields are not added twice. Saved ControlNo
        ' then Name gives Control number and Payee name ticked, then Social security number and
        ' Account number unticked.
        For i As Integer = 0 To Fields.GetUpperBound(0)
            If Not SortList.Items.Contains(Fields(i, 1)) Then SortList.Items.Add(Fields(i, 1), False)
        Next
    End Sub

    Private Sub Move(ByVal offset As Integer)
        Dim i As Integer = SortList.SelectedIndex
        ' With nothing selected, Up on the first item or Down on the last, the list stays as it
        ' is.
        If i < 0 OrElse i + offset < 0 OrElse i + offset >= SortList.Items.Count Then Exit Sub
        Dim item As Object = SortList.Items(i)
        Dim checked As Boolean = SortList.GetItemChecked(i)
        ' RemoveAt drops the tick, so it is read first and set again on the new index. Reselecting
        ' the item lets repeated clicks keep moving the same one.
        SortList.Items.RemoveAt(i)
        SortList.Items.Insert(i + offset, item)
        SortList.SetItemChecked(i + offset, checked)
        SortList.SelectedIndex = i + offset
    End Sub

    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUp.Click
        Move(-1)
    End Sub

    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDown.Click
        Move(1)
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Try
            ' The connection is opened only when needed and is left open afterwards.
            If Connection.State <> ConnectionState.Open Then Connection.Open()
            ' The rows are deleted and then rewritten from the list. If a statement throws, the
            ' error is shown and the dialog stays open.
            Dim cmd As New OleDbCommand("DELETE FROM tblSortSettings WHERE TableName = ?", Connection)
            cmd.Parameters.AddWithValue("TableName", FormTable)
            cmd.ExecuteNonQuery()
            Dim order As Integer = 0
            ' CheckedItems keeps list order, so SortOrder runs 1, 2, 3 from the top. Unticked
            ' fields are not stored, and with none ticked no row remains.
            For Each item As Object In SortList.CheckedItems
                order += 1
                cmd = New OleDbCommand("INSERT INTO tblSortSettings (TableName, FieldName, SortOrder, Description) VALUES (?, ?, ?, ?)", Connection)
                cmd.Parameters.AddWithValue("TableName", FormTable)
                cmd.Parameters.AddWithValue("FieldName", FieldOf(CStr(item)))
                cmd.Parameters.AddWithValue("SortOrder", order)
                cmd.Parameters.AddWithValue("Description", CStr(item))
                cmd.ExecuteNonQuery()
            Next
            ' The caller sees OK only after every insert has run.
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
    End Sub
End Class
