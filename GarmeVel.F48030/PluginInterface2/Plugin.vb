' Exposes the same form through the host's AnnualReturn contract, mirroring the withholding
' plugin. Members forward to shared values and functions and pass the return's FileConnection;
' IsEmpty also passes its EntityID. Initialize sets the shared MyHostType to ANNUAL. That makes
' Printpdf cast the return to AnnualTaxReturn and look for templates under an INFO folder derived
' from the application path. RelatedControl builds a navigation control for each request.
Namespace PluginInterface2

Public Class Plugin
    Implements AnnualReturn

    Private NavControl As NavigationControl

    Public ReadOnly Property ActivationCode() As Integer Implements AnnualReturn.ActivationCode
        Get
            Return MyActivationCode
        End Get
    End Property

    Public Function CreateStructure(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean Implements AnnualReturn.CreateStructure
        Return MyCreateStructure(AnnualTaxReturn.FileConnection)
    End Function

    Public ReadOnly Property Description() As String Implements AnnualReturn.Description
        Get
            Return MyDescription
        End Get
    End Property

    Public Sub Dispose() Implements AnnualReturn.Dispose

    End Sub

    Public Function FileConsistency(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean Implements AnnualReturn.FileConsistency
        Return MyFileConsistency(AnnualTaxReturn.FileConnection)
    End Function

    ''' <summary>
    ''' Uses MyHost1, so the annual host reference does not overwrite the ones kept by the
    ''' withholding or IEL plugin classes.
    ''' </summary>
    Public Property Host() As IPluginHost Implements AnnualReturn.Host
        Get
            Return MyHost1
        End Get
        Set(ByVal Value As IPluginHost)
            MyHost1 = Value
        End Set
    End Property

    ''' <summary>
    ''' The IsAnnualReturn argument is not read; the host type becomes ANNUAL whatever value is
    ''' passed.
    ''' </summary>
    Public Sub Initialize(ByVal IsAnnualReturn As Boolean) Implements AnnualReturn.Initialize
        MyHostType = modUtilities.ReturnType.ANNUAL
    End Sub

    Public ReadOnly Property IsEmpty(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean Implements AnnualReturn.IsEmpty
        Get
            Return MyIsEmpty(AnnualTaxReturn.FileConnection, AnnualTaxReturn.EntityID)
        End Get
    End Property

    Public ReadOnly Property Name() As String Implements AnnualReturn.Name
        Get
            Return MyName
        End Get
    End Property

    Public ReadOnly Property RelatedControl(ByVal AnnualTaxReturn As AnnualTaxReturn) As System.Windows.Forms.Control Implements AnnualReturn.RelatedControl
        Get
            ' Builds a fresh control on each read and keeps only the latest one in NavControl.
            NavControl = New NavigationControl(AnnualTaxReturn)
            Return NavControl
        End Get
    End Property

    Public Sub ReloadSettings() Implements AnnualReturn.ReloadSettings
        ' Drops unsaved in-memory settings changes and rereads the stored values.
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property ReturnGroup() As String Implements AnnualReturn.ReturnGroup
        Get
            Return MyReturnGroup
        End Get
    End Property

    Public ReadOnly Property ReturnType() As ETSettingsType.AnnualType Implements AnnualReturn.ReturnType
        Get
            ' Reports AnnualType.Other as a constant; nothing about the return is consulted.
            Return AnnualType.Other
        End Get
    End Property

    Public ReadOnly Property Version() As String Implements AnnualReturn.Version
        Get
            Return MyVersion
        End Get
    End Property
End Class
End Namespace
