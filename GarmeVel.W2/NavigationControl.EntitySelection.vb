Partial Public Class NavigationControl

    ''' <summary>
    ''' The host selected another entity: the grid is reloaded for the new return.
    ''' </summary>
    Private Sub MainFormParent_OnEntitySelectedChanged(ByVal theTaxReturn As Object)
        Me.TaxReturn = theTaxReturn
        If modUtilities.MyHostType = modUtilities.ReturnType.ANNUAL Then
            Me.Connection = CType(theTaxReturn, AnnualTaxReturn).FileConnection
            Me.EntityID = CType(theTaxReturn, AnnualTaxReturn).EntityID
        Else
            Me.Connection = CType(theTaxReturn, PayrollTaxReturn).FileConnection
            Me.EntityID = CType(theTaxReturn, PayrollTaxReturn).EntityID
        End If
        LoadData()
    End Sub

End Class
