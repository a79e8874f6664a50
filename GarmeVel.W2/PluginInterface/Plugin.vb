' Adapts the W-2 module to the host's InformativeReturn contract. Each interface member forwards
' to module-level My* members, passing the file connection and, where needed, the entity ID taken
' from the PayrollTaxReturn the host supplies. Initialize records PARENT in the shared MyHostType,
' which the printing code later reads to choose report parameters. The host reference is kept in
' MyHost2, a separate slot from the one the AnnualReturn plugin uses.
Namespace PluginInterface
Public Class Plugin
    Implements InformativeReturn
    ''' <summary>
    ''' Holds the control most recently built by RelatedControl; each read of that property replaces
    ''' it.
    ''' </summary>
    Dim NavControl As NavigationControl

    Public ReadOnly Property ActivationCode() As Integer Implements InformativeReturn.ActivationCode
        Get
            Return MyActivationCode
        End Get
    End Property

    ''' <summary>
    ''' Only the return's file connection reaches MyCreateStructure; the entity ID is not passed
    ''' here, unlike in IsEmpty and TransferInformationToReturn.
    ''' </summary>
    Function CreateStructure(ByVal PayrollTaxReturn As PayrollTaxReturn) As Boolean Implements InformativeReturn.CreateStructure
        Return MyCreateStructure(PayrollTaxReturn.FileConnection)
    End Function

    Public ReadOnly Property Description() As String Implements InformativeReturn.Description
        Get
            Return MyDescription
        End Get
    End Property

    Sub Dispose() Implements InformativeReturn.Dispose

    End Sub

    Function FileConsistency(ByVal PayrollTaxReturn As PayrollTaxReturn) As Boolean Implements InformativeReturn.FileConsistency
        Return MyFileConsistency(PayrollTaxReturn.FileConnection)
    End Function

    Public Property Host() As IPluginHost Implements InformativeReturn.Host
        Get
            Return MyHost2
        End Get
        Set(ByVal value As IPluginHost)
            MyHost2 = value
        End Set
    End Property

    ''' <summary>
    ''' Sets the shared MyHostType to PARENT. Printpdf compares it with IEL, so under this host the
    ''' print paths that have an Else branch send IEL False and Language ENG.
    ''' </summary>
    Sub Initialize() Implements InformativeReturn.Initialize
        MyHostType = modUtilities.ReturnType.PARENT
    End Sub

    Public ReadOnly Property IsEmpty(ByVal PayrollTaxReturn As PayrollTaxReturn) As Boolean Implements InformativeReturn.IsEmpty
        Get
            Return MyIsEmpty(PayrollTaxReturn.FileConnection, PayrollTaxReturn.EntityID)
        End Get
    End Property

    Public ReadOnly Property Name() As String Implements InformativeReturn.Name
        Get
            Return MyName
        End Get
    End Property

    Public ReadOnly Property NextExpirationDate() As String Implements InformativeReturn.NextExpirationDate
        Get
            Return MyNextExpirationDate
        End Get
    End Property

    ''' <summary>
    ''' A new NavigationControl bound to the given return is built on every read, so callers always
    ''' get a fresh control rather than a cached one.
    ''' </summary>
    Public ReadOnly Property RelatedControl(ByVal PayrollTaxReturn As PayrollTaxReturn) As Control Implements InformativeReturn.RelatedControl
        Get
            NavControl = New NavigationControl(PayrollTaxReturn)
            Return NavControl
        End Get
    End Property

    ''' <summary>
    ''' Reloads the application settings from storage, discarding any in-memory changes that were
    ''' not saved.
    ''' </summary>
    Sub ReloadSettings() Implements InformativeReturn.ReloadSettings
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property RemainingDays() As Integer Implements InformativeReturn.RemainingDays
        Get
            Return MyRemainingDays
        End Get
    End Property

    Public ReadOnly Property ReturnGroup() As String Implements InformativeReturn.ReturnGroup
        Get
            Return MyReturnGroup
        End Get
    End Property

    ''' <summary>
    ''' Constant: this plugin always reports itself as Annual, whatever return is loaded.
    ''' </summary>
    Public ReadOnly Property ReturnType() As InformativeType Implements InformativeReturn.ReturnType
        Get
            Return InformativeType.Annual
        End Get
    End Property

    ''' <summary>
    ''' The return is passed together with its EntityID as a separate argument. The date range
    ''' strings are forwarded unparsed.
    ''' </summary>
    Function TransferInformationToReturn(ByVal PayrollTaxReturn As PayrollTaxReturn, ByVal dateFrom As String, ByVal dateTo As String) As Boolean Implements InformativeReturn.TransferInformationToReturn
        Return MyTransferInformationToReturn(PayrollTaxReturn, PayrollTaxReturn.EntityID, dateFrom, dateTo)
    End Function

    Public ReadOnly Property Version() As String Implements InformativeReturn.Version
        Get
            Return MyVersion
        End Get
    End Property

    Public ReadOnly Property TransferFromReturn() As Boolean Implements InformativeReturn.TransferFromReturn
        Get
            Return myTransferFromReturn
        End Get
    End Property

    ''' <summary>
    ''' Reports success without reading the previous-year connection or driving the progress
    ''' indicator, so the host treats the conversion as complete with nothing carried over.
    ''' </summary>
    Function ConvertFromPreviousYear(ByVal PayrollTaxReturn As PayrollTaxReturn, ByVal PreviousConnnection As System.Data.OleDb.OleDbConnection, ByVal ProgressIndicator As VALRENO.Utilities.ProgressBar) As Boolean Implements InformativeReturn.ConvertFromPreviousYear
        Return True
    End Function

End Class
End Namespace
