' Exposes the same W-2 module through the host's AnnualReturn contract. Each member forwards to
' the shared My* members with the AnnualTaxReturn's file connection and entity ID. Its Initialize
' records ANNUAL in the shared MyHostType, and its host reference lives in MyHost1.
Namespace PluginInterface2
Public Class Plugin
    Implements AnnualReturn
    Dim NavControl As NavigationControl

    Public ReadOnly Property ActivationCode() As Integer Implements AnnualReturn.ActivationCode
        Get
            Return MyActivationCode
        End Get
    End Property

    Function CreateStructure(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean Implements AnnualReturn.CreateStructure
        Return MyCreateStructure(AnnualTaxReturn.FileConnection)
    End Function

    Public ReadOnly Property Description() As String Implements AnnualReturn.Description
        Get
            Return MyDescription
        End Get
    End Property

    Sub Dispose() Implements AnnualReturn.Dispose

    End Sub

    Function FileConsistency(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean Implements AnnualReturn.FileConsistency
        Return MyFileConsistency(AnnualTaxReturn.FileConnection)
    End Function

    ''' <summary>
    ''' MyHost1 is distinct from the MyHost2 used by the InformativeReturn plugin, so setting the
    ''' host here leaves that plugin's host untouched.
    ''' </summary>
    Public Property Host() As IPluginHost Implements AnnualReturn.Host
        Get
            Return MyHost1
        End Get
        Set(ByVal value As IPluginHost)
            MyHost1 = value
        End Set
    End Property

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

    ''' <summary>
    ''' Builds a new NavigationControl for the given return on each read and keeps only the latest
    ''' one in NavControl.
    ''' </summary>
    Public ReadOnly Property RelatedControl(ByVal AnnualTaxReturn As AnnualTaxReturn) As Control Implements AnnualReturn.RelatedControl
        Get
            NavControl = New NavigationControl(AnnualTaxReturn)
            Return NavControl
        End Get
    End Property

    Sub ReloadSettings() Implements AnnualReturn.ReloadSettings
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property ReturnGroup() As String Implements AnnualReturn.ReturnGroup
        Get
            Return MyReturnGroup
        End Get
    End Property

    ''' <summary>
    ''' Constant: this plugin always reports the STANDARD annual type.
    ''' </summary>
    Public ReadOnly Property ReturnType() As AnnualType Implements AnnualReturn.ReturnType
        Get
            Return AnnualType.STANDARD
        End Get
    End Property

    Public ReadOnly Property Version() As String Implements AnnualReturn.Version
        Get
            Return MyVersion
        End Get
    End Property

    ''' <summary>
    ''' The IsAnnualReturn argument is not consulted; every call sets MyHostType to ANNUAL. Because
    ''' all the plugins write the same shared field, the plugin initialized last decides the host
    ''' type that printing sees.
    ''' </summary>
    Sub Initialize(ByVal IsAnnualReturn As Boolean) Implements AnnualReturn.Initialize
        MyHostType = modUtilities.ReturnType.ANNUAL
    End Sub

End Class
End Namespace
