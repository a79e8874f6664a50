' Contract for a plugin that handles one informative return form: it describes itself, supplies a
' control per tax return file, and can create, check, fill and carry forward that form's data in
' the file.
Namespace PluginInterface
    Public Interface InformativeReturn
        Property Host() As IPluginHost

        Sub Initialize()
        Sub Dispose()
        Sub ReloadSettings()

        ReadOnly Property Name() As String
        ReadOnly Property Description() As String
        ReadOnly Property Version() As String

        ReadOnly Property ReturnType() As InformativeType
        ReadOnly Property ReturnGroup() As String
        ReadOnly Property ActivationCode() As Integer

        ReadOnly Property RelatedControl(ByVal PayrollTaxReturn As PayrollTaxReturn) As System.Windows.Forms.Control
        ReadOnly Property NextExpirationDate() As String
        ReadOnly Property RemainingDays() As Integer
        ReadOnly Property IsEmpty(ByVal PayrollTaxReturn As PayrollTaxReturn) As Boolean

        ReadOnly Property TransferFromReturn() As Boolean

        Function CreateStructure(ByVal PayrollTaxReturn As PayrollTaxReturn) As Boolean
        Function FileConsistency(ByVal PayrollTaxReturn As PayrollTaxReturn) As Boolean
        ''' <summary>
        ''' dateFrom and dateTo are passed as strings, so their format is up to the implementing
        ''' plugin.
        ''' </summary>
        Function TransferInformationToReturn(ByVal PayrollTaxReturn As PayrollTaxReturn, ByVal dateFrom As String, ByVal dateTo As String) As Boolean
        ''' <summary>
        ''' Receives the prior year's connection separately from the current file and reports
        ''' progress through the supplied indicator.
        ''' </summary>
        Function ConvertFromPreviousYear(ByVal PayrollTaxReturn As PayrollTaxReturn, ByVal PreviousConnnection As System.Data.OleDb.OleDbConnection, ByVal ProgressIndicator As VALRENO.Utilities.ProgressBar) As Boolean

    End Interface

    Public Enum InformativeType
        Annual
        Quaterly
        W2
        W2c
        PARENT
    End Enum
End Namespace
