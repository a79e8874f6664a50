' Adapts the same module-level values and routines to the AnnualReturn contract, so the W-2c
' module can also load under an annual-return host. Members forward to the shared routines with
' the FileConnection, and for IsEmpty also the EntityID, from the AnnualTaxReturn they are given.
' The host reference lives in MyHost1, separate from the payroll and IEL plugins' slots.
' Initialize sets MyHostType to ANNUAL, which Printpdf treats like any non-IEL host: English and
' IEL set to False.
Imports EntityLayer = GarmeVel.PluginInterface3

Namespace PluginInterface2
Public Class Plugin
    Implements AnnualReturn

    ''' <summary>
    ''' Keeps the control from the latest RelatedControl read; each read overwrites it.
    ''' </summary>
    Private NavControl As NavigationControl

    Public ReadOnly Property ActivationCode() As Integer Implements GarmeVel.AnnualReturn.ActivationCode
        Get
            Return MyActivationCode
        End Get
    End Property

    Public Function CreateStructure(ByVal AnnualTaxReturn As GarmeVel.AnnualTaxReturn) As Boolean Implements GarmeVel.AnnualReturn.CreateStructure
        ' Only the file connection is passed on; the entity is not part of structure creation
        ' here.
        Return MyCreateStructure(AnnualTaxReturn.FileConnection)
    End Function

    Public ReadOnly Property Description() As String Implements GarmeVel.AnnualReturn.Description
        Get
            Return MyDescription
        End Get
    End Property

    Public Sub Dispose() Implements GarmeVel.AnnualReturn.Dispose

    End Sub

    Public Function FileConsistency(ByVal AnnualTaxReturn As GarmeVel.AnnualTaxReturn) As Boolean Implements GarmeVel.AnnualReturn.FileConsistency
        ' As with CreateStructure, the consistency check receives just the connection.
        Return MyFileConsistency(AnnualTaxReturn.FileConnection)
    End Function

    Public Property Host() As PluginInterface2.IPluginHost Implements GarmeVel.AnnualReturn.Host
        Get
            ' MyHost1 is distinct from MyHost2 and MyHost3, so each host type keeps its own
            ' reference.
            Return MyHost1
        End Get
        Set(ByVal Value As PluginInterface2.IPluginHost)
            MyHost1 = Value
        End Set
    End Property

    Public ReadOnly Property IsEmpty(ByVal AnnualTaxReturn As GarmeVel.AnnualTaxReturn) As Boolean Implements GarmeVel.AnnualReturn.IsEmpty
        Get
            ' Checked for the single entity in EntityID on the return's connection.
            Return MyIsEmpty(AnnualTaxReturn.FileConnection, AnnualTaxReturn.EntityID)
        End Get
    End Property

    Public ReadOnly Property name() As String Implements GarmeVel.AnnualReturn.Name
        Get
            Return MyName
        End Get
    End Property

    Public ReadOnly Property RelatedControl(ByVal AnnualTaxReturn As GarmeVel.AnnualTaxReturn) As System.Windows.Forms.Control Implements GarmeVel.AnnualReturn.RelatedControl
        Get
            ' A fresh NavigationControl on every read, built from the annual return.
            NavControl = New NavigationControl(AnnualTaxReturn)
            Return NavControl
        End Get
    End Property

    Public Sub ReloadSettings() Implements GarmeVel.AnnualReturn.ReloadSettings
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property ReturnGroup() As String Implements GarmeVel.AnnualReturn.ReturnGroup
        Get
            Return MyReturnGroup
        End Get
    End Property

    Public ReadOnly Property ReturnType() As ETSettingsType.AnnualType Implements GarmeVel.AnnualReturn.ReturnType
        Get
            ' Uses ETSettingsType.AnnualType, a different enum from the InformativeType returned
            ' by the payroll plugin, though both name W2c.
            Return ETSettingsType.AnnualType.W2c
        End Get
    End Property

    Public ReadOnly Property Version() As String Implements GarmeVel.AnnualReturn.Version
        Get
            Return MyVersion
        End Get
    End Property

    ''' <summary>
    ''' IsAnnualReturn is not read; the host type is set to ANNUAL whatever is passed.
    ''' </summary>
    Public Sub Initialize(ByVal IsAnnualReturn As Boolean) Implements AnnualReturn.Initialize
        MyHostType = modUtilities.ReturnType.ANNUAL
    End Sub
End Class
End Namespace
