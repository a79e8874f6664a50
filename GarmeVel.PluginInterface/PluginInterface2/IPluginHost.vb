Namespace PluginInterface2
    ''' <summary>
    ''' Services the annual host exposes to its add-ins, for the annual host's AnnualTaxReturn.
    ''' </summary>
    Public Interface IPluginHost

        ''' <summary>
        ''' Raised with the tax return for the newly selected entity.
        ''' </summary>
        Delegate Sub OnEntitySelectedChangedEventHandler(ByVal AnnualTaxReturn As AnnualTaxReturn)
        Event OnEntitySelectedChanged As OnEntitySelectedChangedEventHandler

        ReadOnly Property ApplicationPath() As String
        ReadOnly Property ErrorHandler() As VALRENO.Utilities.ErrorHandler
        ReadOnly Property IsDemo() As Boolean
        ReadOnly Property TaxReturnContainer(ByVal AnnualTaxReturn As AnnualTaxReturn) As Panel
        ReadOnly Property ApplicationDataPath() As String
        ReadOnly Property CurrentTaxYear() As String

    End Interface
End Namespace
