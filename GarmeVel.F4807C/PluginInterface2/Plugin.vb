' Exposes the same F480.7C plug-in through the host's annual-return contract, forwarding the file
' connection and entity ID of the given AnnualTaxReturn to the same helpers the withholding
' plug-in uses. Its Initialize marks the shared host type as ANNUAL, which makes Printpdf choose
' the non-IEL report settings. Its host reference is stored separately, in MyHost1.
Imports GarmeVel.modUtilities

Namespace PluginInterface2
Public Class Plugin
    Implements AnnualReturn

    Private NavControl As GarmeVel.NavigationControl ' User Control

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
            ' Unlike the withholding plug-in, which reads My.Settings.FormDescription directly,
            ' this returns MyDescription.
            Return MyDescription
        End Get
    End Property

    Public Sub Dispose() Implements AnnualReturn.Dispose
    End Sub

    Public Function FileConsistency(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean Implements AnnualReturn.FileConsistency
        Return MyFileConsistency()
    End Function

    Public Property Host() As IPluginHost Implements AnnualReturn.Host
        Get
            Return MyHost1
        End Get
        Set(ByVal value As IPluginHost)
            MyHost1 = value
        End Set
    End Property

    Public Sub Initialize(ByVal IsAnnualReturn As Boolean) Implements AnnualReturn.Initialize
        ' The IsAnnualReturn argument is not consulted, so the host type becomes ANNUAL whatever
        ' is passed.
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
            ' As in the other plug-ins, every read creates a fresh NavigationControl, this time
            ' built from the annual return.
            NavControl = New GarmeVel.NavigationControl(AnnualTaxReturn)
            Return NavControl
        End Get
    End Property

    Public Sub ReloadSettings() Implements AnnualReturn.ReloadSettings
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property ReturnGroup() As String Implements AnnualReturn.ReturnGroup
        Get
            Return MyReturnGroup
        End Get
    End Property

    Public ReadOnly Property ReturnType() As AnnualType Implements AnnualReturn.ReturnType
        Get
            Return AnnualType.InformativeReturn
        End Get
    End Property

    Public ReadOnly Property Version() As String Implements AnnualReturn.Version
        Get
            ' Unlike the withholding plug-in, which reads the assembly version, this returns
            ' MyVersion.
            Return MyVersion
        End Get
    End Property

End Class
End Namespace
