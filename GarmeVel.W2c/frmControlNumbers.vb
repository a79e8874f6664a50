Imports System.Data.OleDb

''' <summary>
''' The control-number ranges of the entity's 499R-2c/W-2c forms (tblControlNumbers rows whose
''' ControlForm is tblF499R2cW2c): From and To are typed, Max is the next number to give out.
''' </summary>
Public Class frmControlNumbers
    Inherits System.Windows.Forms.Form

    Private TaxReturn As Object
    Private Connection As OleDbConnection
    Private EntityID As Integer
    Private DsClientData As New dsClientData
    Private da As OleDbDataAdapter
    Friend WithEvents grdRanges As New DataGridView With {.Dock = DockStyle.Top, .Height = 200, .AutoGenerateColumns = False}
    Friend WithEvents btnSave As New Button With {.Text = "Save", .Location = New Point(12, 210), .Size = New Size(90, 28)}
    Friend WithEvents btnClose As New Button With {.Text = "Close", .Location = New Point(110, 210), .Size = New Size(90, 28)}

    Public Sub New(ByVal theTaxReturn As Object)
        TaxReturn = theTaxReturn
        Dim tr As Object = theTaxReturn
        Connection = tr.FileConnection
        EntityID = tr.EntityID
        Me.Text = "Control Numbers 499R-2c/W-2c"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(420, 250)
        For Each c As String In New String() {"ControlFrom", "ControlTo", "ControlMax"}
            grdRanges.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = c, .HeaderText = c.Replace("Control", ""), .ReadOnly = (c = "ControlMax")})
        Next
        Me.Controls.AddRange(New Control() {grdRanges, btnSave, btnClose})
        Dim tbl As dsClientData.tblControlNumbersDataTable = DsClientData.tblControlNumbers
        tbl.EntityIDColumn.DefaultValue = EntityID
        tbl.ControlFormColumn.DefaultValue = DsClientData.tblF499R2cW2c.TableName
        da = New OleDbDataAdapter("SELECT * FROM tblControlNumbers WHERE ControlForm = ? AND EntityID = ? ORDER BY ControlFrom", Connection)
        da.SelectCommand.Parameters.AddWithValue("ControlForm", DsClientData.tblF499R2cW2c.TableName)
        da.SelectCommand.Parameters.AddWithValue("EntityID", EntityID)
        Dim cb As New OleDbCommandBuilder(da)
        da.InsertCommand = cb.GetInsertCommand()
        da.UpdateCommand = cb.GetUpdateCommand()
        da.DeleteCommand = cb.GetDeleteCommand()
        da.Fill(tbl)
        grdRanges.DataSource = tbl
    End Sub

    ''' <summary>
    ''' A new range starts giving out its From number.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        grdRanges.EndEdit()
        ' The row being typed is added to the table only when its edit is ended.
        BindingContext(grdRanges.DataSource).EndCurrentEdit()
        Try
            For Each r As dsClientData.tblControlNumbersRow In DsClientData.tblControlNumbers.Select()
                ' A row left with no From (the grid's empty new row under Mono) is dropped, not saved.
                If r.IsNull("ControlFrom") Then r.Delete() : Continue For
                If r.IsControlMaxNull Then r.ControlMax = r.ControlFrom
            Next
            da.Update(DsClientData.tblControlNumbers)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
