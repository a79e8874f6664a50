' Adapts the F480.7C form to the host's withholding-return plug-in contract. Each member returns a
' fixed value, reads settings, or passes parts of the given return (its file connection or entity
' ID) to My-prefixed helpers kept outside this class. Initialize must run before printing, because
' it sets the shared MyHostType to PARENT. The annual and IEL plug-ins overwrite that same value,
' so whichever plug-in was initialized last decides how Printpdf sets its report parameters.
Imports GarmeVel.modUtilities

Namespace PluginInterface
Public Class Plugin
    Implements WithholdingReturn

    ''' <summary>
    ''' Holds only the most recent control built by RelatedControl, since each read replaces it.
    ''' </summary>
    Private NavControl As GarmeVel.NavigationControl ' User Control

    Public ReadOnly Property ActivationCode() As Integer Implements WithholdingReturn.ActivationCode
        Get
            Return MyActivationCode
        End Get
    End Property

    Public Function CreateStructure(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean Implements WithholdingReturn.CreateStructure
        ' Only the file connection is used here, and the rest of the return object is not passed
        ' on.
        Return MyCreateStructure(InformativeTaxReturn.FileConnection)
    End Function

    Public ReadOnly Property Description() As String Implements WithholdingReturn.Description
        Get
            ' Read from application settings, so after ReloadSettings this returns the saved value
            ' and not an unsaved in-memory change.
            Return My.Settings.FormDescription
        End Get
    End Property

    Public Sub Dispose() Implements WithholdingReturn.Dispose
    End Sub

    Public Function FileConsistency(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean Implements WithholdingReturn.FileConsistency
        Return MyFileConsistency()
    End Function

    Public Property Host() As IPluginHost Implements WithholdingReturn.Host
        Get
            ' Stored outside this class in a variable separate from the ones the annual and IEL
            ' plug-ins use, so each contract keeps its own host.
            Return MyHost2
        End Get
        Set(ByVal value As IPluginHost)
            MyHost2 = value
        End Set
    End Property

    Public Sub Initialize() Implements WithholdingReturn.Initialize
        MyHostType = modUtilities.ReturnType.PARENT
    End Sub

    Public ReadOnly Property IsEmpty(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean Implements WithholdingReturn.IsEmpty
        Get
            ' Both the file connection and the entity ID are passed, whereas CreateStructure needs
            ' only the connection.
            Return MyIsEmpty(InformativeTaxReturn.FileConnection, InformativeTaxReturn.EntityID)
        End Get
    End Property

    Public ReadOnly Property Name() As String Implements WithholdingReturn.Name
        Get
            Return MyName
        End Get
    End Property

    Public ReadOnly Property NextExpirationDate() As String Implements WithholdingReturn.NextExpirationDate
        Get
            Return MyNextExpirationDate
        End Get
    End Property

    Public ReadOnly Property RelatedControl(ByVal InformativeTaxReturn As InformativeTaxReturn) As System.Windows.Forms.Control Implements WithholdingReturn.RelatedControl
        Get
            ' A new control is built on every read, so reading the property twice yields two
            ' different controls.
            NavControl = New GarmeVel.NavigationControl(InformativeTaxReturn)
            Return NavControl
        End Get
    End Property

    Public Sub ReloadSettings() Implements WithholdingReturn.ReloadSettings
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property RemainingDays() As Integer Implements WithholdingReturn.RemainingDays
        Get
            Return MyRemainingDays
        End Get
    End Property

    Public ReadOnly Property ReturnGroup() As String Implements WithholdingReturn.ReturnGroup
        Get
            Return "DEPARTMENT OF THE TREASURY"
        End Get
    End Property

    Public ReadOnly Property ReturnType() As WithholdingType Implements WithholdingReturn.ReturnType
        Get
            Return WithholdingType.InformativeReturn
        End Get
    End Property

    Public ReadOnly Property TransferFromReturn() As Boolean Implements WithholdingReturn.TransferFromReturn
        Get
            Return MyTransferFromReturn
        End Get
    End Property

    Public Function TransferInformationToReturn(ByVal InformativeTaxReturn As InformativeTaxReturn, ByVal dateFrom As String, ByVal dateTo As String) As Boolean Implements WithholdingReturn.TransferInformationToReturn
        ' Only the date range is forwarded, and the return argument is not passed on.
        Return MyTransferInformationToReturn(dateFrom, dateTo)
    End Function

    Public ReadOnly Property Version() As String Implements WithholdingReturn.Version
        Get
            ' Reports this assembly's own version number, whereas the annual and IEL plug-ins
            ' return MyVersion.
            Return System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
        End Get
    End Property

    Public ReadOnly Property ModuleVersions() As System.Collections.Specialized.StringCollection Implements WithholdingReturn.ModuleVersions
        Get
            Return Nothing
        End Get
    End Property

End Class
End Namespace
