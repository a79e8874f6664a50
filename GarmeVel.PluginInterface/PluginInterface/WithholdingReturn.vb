Namespace PluginInterface
    ''' <summary>
    ''' Contract for a withholding-host add-in: the members of InformativeReturn, taking the
    ''' withholding host's InformativeTaxReturn, and the versions of its modules.
    ''' </summary>
    Public Interface WithholdingReturn
        ''' <summary>
        ''' Gives the add-in access to the host that loaded it.
        ''' </summary>
        Property Host() As IPluginHost

        Sub Initialize()
        Sub Dispose()
        Sub ReloadSettings()

        ReadOnly Property Name() As String
        ReadOnly Property Description() As String
        ReadOnly Property Version() As String

        ''' <summary>
        ''' This is ETSettingsType.WithholdingType, not the ReturnType enum that modUtilities
        ''' declares.
        ''' </summary>
        ReadOnly Property ReturnType() As ETSettingsType.WithholdingType
        ReadOnly Property ReturnGroup() As String
        ReadOnly Property ActivationCode() As Integer

        ''' <summary>
        ''' Each member that takes an InformativeTaxReturn answers for that one return, so one
        ''' add-in can serve several returns.
        ''' </summary>
        ReadOnly Property RelatedControl(ByVal InformativeTaxReturn As InformativeTaxReturn) As System.Windows.Forms.Control
        ReadOnly Property NextExpirationDate() As String
        ReadOnly Property RemainingDays() As Integer
        ReadOnly Property IsEmpty(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean

        ReadOnly Property TransferFromReturn() As Boolean
        ReadOnly Property ModuleVersions() As System.Collections.Specialized.StringCollection

        ''' <summary>
        ''' These three report success as a Boolean rather than by throwing.
        ''' </summary>
        Function CreateStructure(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean
        Function FileConsistency(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean
        ''' <summary>
        ''' The dates are passed as strings and give the range of information to transfer.
        ''' </summary>
        Function TransferInformationToReturn(ByVal InformativeTaxReturn As InformativeTaxReturn, ByVal dateFrom As String, ByVal dateTo As String) As Boolean

    End Interface
End Namespace
