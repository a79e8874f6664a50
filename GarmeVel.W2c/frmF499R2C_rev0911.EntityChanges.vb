Partial Public Class frmF499R2C_rev0911

    ' The host chose another company: this correction belongs to the one before, so the editor
    ' takes the new file and entity and closes (after CloseForm's save prompt).
    Private Sub HandleEntityChanges_Annual1(ByVal AnnualTaxReturn As AnnualTaxReturn)
        EntityChanged(AnnualTaxReturn, AnnualTaxReturn.FileConnection, AnnualTaxReturn.EntityID)
    End Sub

    Private Sub HandleEntityChanges(ByVal PayrollTaxReturn As PayrollTaxReturn)
        EntityChanged(PayrollTaxReturn, PayrollTaxReturn.FileConnection, PayrollTaxReturn.EntityID)
    End Sub

    Private Sub HandleEntityChanges3(ByVal IELTaxReturn As IELTaxReturn)
        EntityChanged(IELTaxReturn, IELTaxReturn.FileConnection, IELTaxReturn.EntityID)
    End Sub

    Private Sub EntityChanged(ByVal theTaxReturn As Object, ByVal theConnection As OleDb.OleDbConnection, ByVal theEntityID As Integer)
        If theEntityID = EntityID AndAlso theConnection Is Connection Then Exit Sub
        CloseForm()
        FormDeleted = True
        TaxReturn = theTaxReturn
        Connection = theConnection
        EntityID = theEntityID
        If Me.Parent IsNot Nothing Then Me.Parent.Controls.Remove(Me)
    End Sub
End Class
