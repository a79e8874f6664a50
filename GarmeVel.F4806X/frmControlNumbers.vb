''' <summary>
''' The control-number ranges of one form (480.6A to 480.6D) for the entity. A new range starts
''' with ControlMax, the next unused number, at ControlFrom.
''' </summary>
Public Class frmControlNumbers
    Inherits System.Windows.Forms.Form

    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer
    Private theForm As String
    Private DsClientData As New dsClientData
    Private TblControlNumbersTableAdapter As New dsClientDataTableAdapters.tblControlNumbersTableAdapter
    Friend WithEvents TblControlNumbersDataGridView As DataGridView
    Private WithEvents btnSave As Button
    Private WithEvents btnCancel As Button

    Public Sub New(ByVal theTaxReturn As Object, ByVal FormType As String)
        GetReturnFile(theTaxReturn, Connection, EntityID)
        ' Codes "2", "3" and "5" map to 480.6A, 480.6B and 480.6C. Any other value gives 480.6D.
        Select Case FormType
            Case "2"
                theForm = "480.6A"
            Case "3"
                theForm = "480.6B"
            Case "5"
                theForm = "480.6C"
            Case Else
                theForm = "480.6D"
        End Select
        Me.Text = "Control Numbers " & theForm
        Me.Size = New Size(520, 320)
        Me.StartPosition = FormStartPosition.CenterParent
        TblControlNumbersDataGridView = NewGrid(DsClientData.tblControlNumbers, "ControlFrom|From", "ControlTo|To", "ControlMax|Next Number")
        ' Users can't type ControlMax here. Save fills it when it is empty.
        TblControlNumbersDataGridView.Columns("ControlMax").ReadOnly = True
        Me.Controls.Add(TblControlNumbersDataGridView)
        Dim buttons() As Button = AddButtons(Me, "Cancel", "Save")
        btnCancel = buttons(0)
        btnSave = buttons(1)
        ' These defaults give rows added in the grid this entity and form, which the Fill below
        ' filters on, so they load again next time.
        DsClientData.tblControlNumbers.EntityIDColumn.DefaultValue = EntityID
        DsClientData.tblControlNumbers.ControlFormColumn.DefaultValue = theForm
        Try
            TblControlNumbersTableAdapter.Connection = Connection
            TblControlNumbersTableAdapter.Fill(DsClientData.tblControlNumbers, theForm, EntityID)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        ' Commits the cell being edited, so its text reaches the row before the checks read it.
        TblControlNumbersDataGridView.EndEdit()
        ' The grid's new row holding the typed range is added to the table (as the bank accounts screen does).
        BindingContext(DsClientData.tblControlNumbers).EndCurrentEdit()
        ' Rows with neither From nor To (the empty new row Mono's grid commits) are dropped, not saved.
        For Each blank As DataRow In DsClientData.tblControlNumbers.Select("ISNULL(ControlFrom, '') = '' AND ISNULL(ControlTo, '') = ''")
            blank.Delete()
        Next
        For Each row As dsClientData.tblControlNumbersRow In DsClientData.tblControlNumbers.Rows
            ' A deleted row's fields can't be read, so the blank rows removed above are skipped.
            If row.RowState = DataRowState.Deleted Then Continue For
            ' OrElse stops at the first failing test, so CLng never sees a null or non-numeric
            ' value. Numbers are compared, not text: From "99" with To "100" passes, and From
            ' "200" with To "150" fails. The first bad row ends Save before Update, so nothing is
            ' written.
            If row.IsControlFromNull OrElse row.IsControlToNull OrElse Not IsNumeric(row.ControlFrom) OrElse Not IsNumeric(row.ControlTo) OrElse CLng(row.ControlFrom) > CLng(row.ControlTo) Then
                MsgBox("Each range needs a numeric From not above its To.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                Exit Sub
            End If
            ' A new range starts at its From. For example, From "100" and To "199" with an empty
            ' Next Number get ControlMax "100".
            If row.IsControlMaxNull OrElse row.ControlMax = "" Then row.ControlMax = row.ControlFrom
        Next
        Try
            ' Update also deletes the blank rows. If it throws, DialogResult stays unset.
            TblControlNumbersTableAdapter.Update(DsClientData.tblControlNumbers)
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
