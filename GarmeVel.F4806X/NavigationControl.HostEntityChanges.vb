Imports GarmeVel.PluginInterface

Partial Class NavigationControl

    ''' <summary>
    ''' The annual host changed its entity: the list follows it.
    ''' </summary>
    Private Sub SelectedEntityID(ByVal AnnualTaxReturn As AnnualTaxReturn)
        Me.EntityID = AnnualTaxReturn.EntityID
        LoadData(Me.EntityID)
    End Sub

    ''' <summary>
    ''' The parent host changed its entity: the list follows it.
    ''' </summary>
    Private Sub SelectedEntityChanged(ByVal PayrollTaxReturn As PayrollTaxReturn)
        Me.EntityID = PayrollTaxReturn.EntityID
        LoadData(Me.EntityID)
    End Sub

End Class
