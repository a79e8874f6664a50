''' <summary>
''' The ranges of control numbers of one form (ControlForm, "480.7D") for the entity: each range
''' runs ControlFrom to ControlTo (nine digits) and ControlMax is its next unused number.
''' </summary>
Public Class frmControlNumbers
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer
    Dim theFormName As String

    Public Sub New(ByVal theTaxReturn As Object, ByVal FormName As String)
        InitializeComponent()
        Connection = MyConnection(theTaxReturn)
        EntityID = MyEntityID(theTaxReturn)
        theFormName = FormName
        DsClientData.tblControlNumbers.EntityIDColumn.DefaultValue = EntityID
        DsClientData.tblControlNumbers.ControlFormColumn.DefaultValue = theFormName
        Try
            TblControlNumbersTableAdapter.Connection = Connection
            TblControlNumbersTableAdapter.Fill(DsClientData.tblControlNumbers, theFormName, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A range is kept when both ends are nine digits and From is not above To; a counter below the
    ''' range (a new range's 000000000) starts at ControlFrom.
    ''' </summary>
    Friend Function SaveRanges() As Boolean
        Me.Validate()
        TblControlNumbersBindingSource.EndEdit()
        For Each row As dsClientData.tblControlNumbersRow In DsClientData.tblControlNumbers.Rows
            If row.RowState = DataRowState.Deleted Then Continue For
            Dim f As String = If(row.IsControlFromNull, "", row.ControlFrom)
            Dim t As String = If(row.IsControlToNull, "", row.ControlTo)
            If f.Length <> 9 Or t.Length <> 9 Or Not IsNumeric(f) Or Not IsNumeric(t) OrElse CLng(f) > CLng(t) Then
                MsgBox("Each range needs a 9-digit From and To, From not above To.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                Return False
            End If
            If row.IsControlMaxNull OrElse Val(row.ControlMax) < CLng(f) Then row.ControlMax = f
        Next
        Try
            TblControlNumbersTableAdapter.Update(DsClientData.tblControlNumbers)
            DsClientData.tblControlNumbers.AcceptChanges()
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try
        Return True
    End Function

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveRanges() Then Me.DialogResult = DialogResult.OK : Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
