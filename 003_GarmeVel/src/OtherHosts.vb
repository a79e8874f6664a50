' Stand-ins for the contracts of the maker's other two hosts (issue 19: 010 PluginInterface,
' PluginInterface2), with only the members this plugin calls. Drop this file and reference
' 010_GarmeVel once those contracts build there.
Namespace PluginInterface
    Public Interface IPluginHost
        Event OnEntitySelectedChanged(ByVal EntityID As Integer)
        ReadOnly Property ApplicationPath() As String
        ReadOnly Property ApplicationDataPath() As String
        ReadOnly Property ErrorHandler() As VALRENO.Utilities.ErrorHandler
        ReadOnly Property IsDemo() As Boolean
        ReadOnly Property CurrentTaxYear() As String
        ReadOnly Property TaxReturnContainer(ByVal TaxReturn As InformativeTaxReturn) As System.Windows.Forms.Panel
    End Interface
End Namespace

Namespace PluginInterface2
    Public Interface IPluginHost
        Event OnEntitySelectedChanged(ByVal EntityID As Integer)
        ReadOnly Property ApplicationPath() As String
        ReadOnly Property ApplicationDataPath() As String
        ReadOnly Property ErrorHandler() As VALRENO.Utilities.ErrorHandler
        ReadOnly Property IsDemo() As Boolean
        ReadOnly Property CurrentTaxYear() As String
        ReadOnly Property TaxReturnContainer(ByVal TaxReturn As AnnualTaxReturn) As System.Windows.Forms.Panel
    End Interface
End Namespace

''' <summary>A return opened by the annual-return host: its data file and entity.</summary>
Public Class AnnualTaxReturn
    Public Property FileConnection() As System.Data.OleDb.OleDbConnection
    Public Property EntityID() As Integer
End Class

''' <summary>A return opened by the informative-return host: its data file and entity.</summary>
Public Class InformativeTaxReturn
    Public Property FileConnection() As System.Data.OleDb.OleDbConnection
    Public Property EntityID() As Integer
End Class
