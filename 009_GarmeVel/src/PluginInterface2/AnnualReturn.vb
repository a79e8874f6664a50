Namespace PluginInterface2
    ''' <summary>
    ''' The contract of the annual-return host, as PluginInterface2/Plugin.vb implements it.
    ''' </summary>
    Public Interface AnnualReturn
        Property Host() As IPluginHost
        ReadOnly Property Name() As String
        ReadOnly Property Description() As String
        ReadOnly Property Version() As String
        ReadOnly Property ReturnType() As AnnualType
        ReadOnly Property ReturnGroup() As String
        ReadOnly Property ActivationCode() As Integer
        ReadOnly Property RelatedControl(ByVal AnnualTaxReturn As AnnualTaxReturn) As System.Windows.Forms.Control
        ReadOnly Property IsEmpty(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean
        Function CreateStructure(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean
        Function FileConsistency(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean
        Sub Initialize(ByVal IsAnnualReturn As Boolean)
        Sub Dispose()
        Sub ReloadSettings()
    End Interface

    Public Enum AnnualType
        STANDARD
    End Enum

    Public Interface IPluginHost
        Delegate Sub OnEntitySelectedChangedEventHandler(ByVal AnnualTaxReturn As AnnualTaxReturn)
        Event OnEntitySelectedChanged As OnEntitySelectedChangedEventHandler
        ReadOnly Property ApplicationPath() As String
        ReadOnly Property ErrorHandler() As VALRENO.Utilities.ErrorHandler
        ReadOnly Property IsDemo() As Boolean
        ReadOnly Property TaxReturnContainer(ByVal AnnualTaxReturn As AnnualTaxReturn) As System.Windows.Forms.Panel
        ReadOnly Property CurrentTaxYear() As String
    End Interface
End Namespace

''' <summary>
''' A return opened by the annual-return host: its data file and entity.
''' </summary>
Public Class AnnualTaxReturn
    Public Property FileConnection() As System.Data.OleDb.OleDbConnection
    Public Property EntityID() As Integer
End Class
