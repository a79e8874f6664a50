''' <summary>
''' Contract for an annual-host add-in. IsAnnualReturn tells Initialize whether the host opened an
''' annual return.
''' </summary>
Public Interface AnnualReturn
    ''' <summary>
    ''' The host is IPluginHost, whose OnEntitySelectedChanged event passes an AnnualTaxReturn, the
    ''' same type the per-return members below take.
    ''' </summary>
    Property Host() As PluginInterface2.IPluginHost

    Sub Initialize(ByVal IsAnnualReturn As Boolean)
    Sub Dispose()
    Sub ReloadSettings()

    ReadOnly Property Name() As String
    ReadOnly Property Description() As String
    ReadOnly Property Version() As String

    ReadOnly Property ReturnType() As ETSettingsType.AnnualType
    ReadOnly Property ReturnGroup() As String
    ReadOnly Property ActivationCode() As Integer

    ''' <summary>
    ''' RelatedControl and IsEmpty take the return as an argument, so each call answers for that
    ''' AnnualTaxReturn only.
    ''' </summary>
    ReadOnly Property RelatedControl(ByVal AnnualTaxReturn As AnnualTaxReturn) As System.Windows.Forms.Control
    ReadOnly Property IsEmpty(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean

    Function CreateStructure(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean
    Function FileConsistency(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean

End Interface
