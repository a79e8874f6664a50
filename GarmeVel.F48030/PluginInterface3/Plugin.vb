' Exposes the form through the host's IIELReturn contract for electronic filing. Initialize sets
' the shared MyHostType to IEL, which makes Printpdf cast returns to IELTaxReturn and take its
' electronic-filing branch (watermark or signed label, filing date, amended mark).
' GetElectronicFileData builds the filing text through ElectronicFiling.
' GetElectronicFileData4806X returns False and leaves its ByRef outputs as the caller set them.
Namespace PluginInterface3

Public Class Plugin
    Implements IIELReturn

    Private NavControl As NavigationControl

    Public Property Host() As IPluginHost Implements IIELReturn.Host
        Get
            ' Kept in MyHost3, apart from the host slots of the other two plugin classes.
            Return MyHost3
        End Get
        Set(ByVal Value As IPluginHost)
            MyHost3 = Value
        End Set
    End Property

    Public Sub Initialize() Implements IIELReturn.Initialize
        MyHostType = modUtilities.ReturnType.IEL
    End Sub

    Public ReadOnly Property Name() As String Implements IIELReturn.Name
        Get
            Return MyName
        End Get
    End Property

    Public Function GetElectronicFileData(ByVal TaxReturn As IELTaxReturn) As String Implements IIELReturn.GetElectronicFileData
        ' A new ElectronicFiling is built for each call from the given return, and the string from
        ' CreateDiskIEL is returned as it is.
        Dim lclElectronicFiling As New GarmeVel.ElectronicFiling(TaxReturn)
        Return lclElectronicFiling.CreateDiskIEL
    End Function

    Public ReadOnly Property RelatedControl(ByVal TaxReturn As IELTaxReturn) As System.Windows.Forms.Control Implements IIELReturn.RelatedControl
        Get
            NavControl = New NavigationControl(TaxReturn)
            Return NavControl
        End Get
    End Property

    Public Sub ReloadSettings() Implements IIELReturn.ReloadSettings
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property ReturnType() As IELReturnTypeEnum Implements IIELReturn.ReturnType
        Get
            ' Constant type identifier, the same for every return passed to this plugin.
            Return IELReturnTypeEnum.F48030
        End Get
    End Property

    Public ReadOnly Property Version() As String Implements IIELReturn.Version
        Get
            Return MyVersion
        End Get
    End Property

    Public Function GetElectronicFileData4806X(ByVal TaxReturn As IELTaxReturn, ByRef F4806A As Boolean, ByRef F4806B As Boolean, ByRef F4806C As Boolean, ByRef F4806D As Boolean, ByRef F4806Atxt As String, ByRef F4806Btxt As String, ByRef F4806Ctxt As String, ByRef F4806Dtxt As String, ByRef F4805txt As String) As Boolean Implements IIELReturn.GetElectronicFileData4806X
        Return False
    End Function

    Public Sub Dispose() Implements IIELReturn.Dispose

    End Sub
End Class
End Namespace
