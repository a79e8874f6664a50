' Adapts the module's shared values and routines to the InformativeReturn contract, so a host can
' load the W-2c module as a payroll-return plugin. Nearly every member forwards to a module-level
' value or routine, passing the FileConnection, and for IsEmpty also the EntityID, taken from the
' PayrollTaxReturn the host hands in. Initialize records PARENT in MyHostType, the value Printpdf
' later compares against IEL when it sets report parameters. The host reference is kept in
' MyHost2, a slot apart from the MyHost1 and MyHost3 used by the other two plugin classes.
Imports EntityLayer = GarmeVel.PluginInterface3

Namespace PluginInterface
Public Class Plugin
    Implements InformativeReturn

    ''' <summary>
    ''' Holds the control built by the most recent RelatedControl read; each read replaces it.
    ''' </summary>
    Private NavControl As NavigationControl

    Public ReadOnly Property ActivationCode() As Integer Implements InformativeReturn.ActivationCode
        Get
            Return MyActivationCode
        End Get
    End Property

    Public Function CreateStructure(ByVal PayrollTaxReturn As GarmeVel.PayrollTaxReturn) As Boolean Implements InformativeReturn.CreateStructure
        ' Only the connection reaches the shared routine; the return's EntityID is not passed.
        Return MyCreateStructure(PayrollTaxReturn.FileConnection)
    End Function

    Public ReadOnly Property Description() As String Implements InformativeReturn.Description
        Get
            Return MyDescription
        End Get
    End Property

    Public Sub Dispose() Implements InformativeReturn.Dispose

    End Sub

    Public Function FileConsistency(ByVal PayrollTaxReturn As GarmeVel.PayrollTaxReturn) As Boolean Implements InformativeReturn.FileConsistency
        Return MyFileConsistency(PayrollTaxReturn.FileConnection)
    End Function

    Public Property Host() As IPluginHost Implements InformativeReturn.Host
        Get
            Return MyHost2
        End Get
        Set(ByVal Value As IPluginHost)
            MyHost2 = Value
        End Set
    End Property

    Public Sub Initialize() Implements InformativeReturn.Initialize
        ' PluginInterface2 sets ANNUAL and PluginInterface3 sets IEL in the same shared
        ' MyHostType, so whichever Initialize ran last decides the print parameters Printpdf uses.
        MyHostType = modUtilities.ReturnType.PARENT
    End Sub

    Public ReadOnly Property IsEmpty(ByVal PayrollTaxReturn As GarmeVel.PayrollTaxReturn) As Boolean Implements InformativeReturn.IsEmpty
        Get
            ' Emptiness is judged per entity, so both the connection and the EntityID are passed,
            ' unlike CreateStructure and FileConsistency.
            Return MyIsEmpty(PayrollTaxReturn.FileConnection, PayrollTaxReturn.EntityID)
        End Get
    End Property

    Public ReadOnly Property name() As String Implements InformativeReturn.Name
        Get
            Return MyName
        End Get
    End Property

    Public ReadOnly Property NextExpirationDate() As String Implements InformativeReturn.NextExpirationDate
        Get
            Return MyNextExpirationDate
        End Get
    End Property

    Public ReadOnly Property RelatedControl(ByVal PayrollTaxReturn As GarmeVel.PayrollTaxReturn) As System.Windows.Forms.Control Implements InformativeReturn.RelatedControl
        Get
            ' A new NavigationControl is built on every read, so two reads give two different
            ' control instances.
            NavControl = New NavigationControl(PayrollTaxReturn)
            Return NavControl
        End Get
    End Property

    Public Sub ReloadSettings() Implements InformativeReturn.ReloadSettings
        ' Reload rereads the stored settings values, so any unsaved in-memory changes to
        ' My.Settings are lost.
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

    Public ReadOnly Property ReturnType() As InformativeType Implements InformativeReturn.ReturnType
        Get
            ' A fixed InformativeType constant rather than module state, identifying this plugin
            ' as the W-2c return.
            Return InformativeType.W2c
        End Get
    End Property

    Public Function TransferInformationToReturn(ByVal PayrollTaxReturn As GarmeVel.PayrollTaxReturn, ByVal dateFrom As String, ByVal dateTo As String) As Boolean Implements InformativeReturn.TransferInformationToReturn
        ' The date strings pass through unchanged; how they are parsed is up to
        ' MyTransferInformationToReturn.
        Return MyTransferInformationToReturn(PayrollTaxReturn, dateFrom, dateTo)
    End Function

    Public ReadOnly Property Version() As String Implements InformativeReturn.Version
        Get
            Return MyVersion
        End Get
    End Property

    Public ReadOnly Property TransferFromReturn() As Boolean Implements InformativeReturn.TransferFromReturn
        Get
            Return MyTransferFromReturn
        End Get
    End Property

    Public Function ConvertFromPreviousYear(ByVal PayrollTaxReturn As PayrollTaxReturn, PreviousConnnection As System.Data.OleDb.OleDbConnection, ProgressIndicator As VALRENO.Utilities.ProgressBar) As Boolean Implements InformativeReturn.ConvertFromPreviousYear
        ' None of the three arguments is forwarded; the result is whatever the parameterless
        ' MyConvertFromPreviousYear returns.
        Return MyConvertFromPreviousYear()
    End Function
End Class
End Namespace
