' Exposes the form to the host through the WithholdingReturn plugin contract, with almost every
' member forwarding to values and functions declared outside this class. Most calls pass the
' return's FileConnection; IsEmpty also passes its EntityID, and TransferInformationToReturn
' passes the whole return. Initialize sets the shared MyHostType to PARENT. Printpdf reads that
' value to cast the return it receives to InformativeTaxReturn, so Initialize has to run before
' anything is printed.
Namespace PluginInterface

Public Class Plugin
    Implements WithholdingReturn

    ''' <summary>
    ''' Holds the control most recently built by RelatedControl; each read of that property replaces
    ''' it.
    ''' </summary>
    Private NavControl As NavigationControl

    Public ReadOnly Property ActivationCode() As Integer Implements WithholdingReturn.ActivationCode
        Get
            Return MyActivationCode
        End Get
    End Property

    ''' <summary>
    ''' Only the return's open file connection is passed on, so the structure work runs against that
    ''' database, not against the return object.
    ''' </summary>
    Public Function CreateStructure(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean Implements WithholdingReturn.CreateStructure
        Return MyCreateStructure(InformativeTaxReturn.FileConnection)
    End Function

    Public ReadOnly Property Description() As String Implements WithholdingReturn.Description
        Get
            Return MyDescription
        End Get
    End Property

    Public Sub Dispose() Implements WithholdingReturn.Dispose

    End Sub

    Public Function FileConsistency(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean Implements WithholdingReturn.FileConsistency
        Return MyFileConsistency(InformativeTaxReturn.FileConnection)
    End Function

    ''' <summary>
    ''' The host is kept in MyHost2, a slot apart from the ones the annual and IEL plugin classes
    ''' use, so each contract keeps its own host reference.
    ''' </summary>
    Public Property Host() As IPluginHost Implements WithholdingReturn.Host
        Get
            Return MyHost2
        End Get
        Set(ByVal Value As IPluginHost)
            MyHost2 = Value
        End Set
    End Property

    ''' <summary>
    ''' With PARENT set, Printpdf casts the return to InformativeTaxReturn and takes its templates
    ''' from the Templates subfolder of the application path.
    ''' </summary>
    Public Sub Initialize() Implements WithholdingReturn.Initialize
        MyHostType = modUtilities.ReturnType.PARENT
    End Sub

    ''' <summary>
    ''' IsEmpty is a parameterized property, so each read queries the file again using the return's
    ''' entity ID.
    ''' </summary>
    Public ReadOnly Property IsEmpty(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean Implements WithholdingReturn.IsEmpty
        Get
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
            ' A new control is built on every read, so a caller that reads twice gets two distinct
            ' controls.
            NavControl = New NavigationControl(InformativeTaxReturn)
            Return NavControl
        End Get
    End Property

    Public Sub ReloadSettings() Implements WithholdingReturn.ReloadSettings
        ' Drops in-memory settings changes that have not been saved and rereads the stored values.
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property RemainingDays() As Integer Implements WithholdingReturn.RemainingDays
        Get
            Return MyRemainingDays
        End Get
    End Property

    Public ReadOnly Property ReturnGroup() As String Implements WithholdingReturn.ReturnGroup
        Get
            Return MyReturnGroup
        End Get
    End Property

    Public ReadOnly Property ReturnType() As ETSettingsType.WithholdingType Implements WithholdingReturn.ReturnType
        Get
            ' Constant value: the plugin reports the same withholding type whatever return it is
            ' working on.
            Return WithholdingType.NJ_WITH
        End Get
    End Property

    Public Function TransferInformationToReturn(ByVal InformativeTaxReturn As InformativeTaxReturn, ByVal dateFrom As String, ByVal dateTo As String) As Boolean Implements WithholdingReturn.TransferInformationToReturn
        ' Unlike the other forwarding members, this one passes the whole return and the two date
        ' strings on unchanged.
        Return MyTransferInformationToReturn(InformativeTaxReturn, dateFrom, dateTo)
    End Function

    Public ReadOnly Property Version() As String Implements WithholdingReturn.Version
        Get
            Return MyVersion
        End Get
    End Property

    Public ReadOnly Property TransferFromReturn() As Boolean Implements WithholdingReturn.TransferFromReturn
        Get
            Return MyTransferFromReturn
        End Get
    End Property

    Public ReadOnly Property ModuleVersions() As System.Collections.Specialized.StringCollection Implements WithholdingReturn.ModuleVersions
        Get
            ' Always Nothing, so callers must check for Nothing before enumerating it.
            Return Nothing
        End Get
    End Property
End Class
End Namespace
