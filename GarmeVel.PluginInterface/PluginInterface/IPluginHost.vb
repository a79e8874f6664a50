' Services a host exposes to plugins: paths, error handling, the current tax year, payroll
' settings, a container panel per tax return file, and an event that passes handlers a
' PayrollTaxReturn.
Namespace PluginInterface
    Public Interface IPluginHost

        Delegate Sub OnEntitySelectedChangedEventHandler(ByVal PayrollTaxReturn As PayrollTaxReturn)
        Event OnEntitySelectedChanged As OnEntitySelectedChangedEventHandler

        ReadOnly Property ApplicationPath() As String
        ReadOnly Property ErrorHandler() As VALRENO.Utilities.ErrorHandler
        Property IsDemo() As Boolean
        ReadOnly Property TaxReturnContainer(ByVal PayrollTaxReturn As PayrollTaxReturn) As Panel
        ReadOnly Property ApplicationDataPath() As String
        ReadOnly Property CurrentTaxYear() As String
        ReadOnly Property PayrollSettings() As ETSettingsType.PayrollSettingsFile

    End Interface
End Namespace
