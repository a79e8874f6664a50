' Registers F480.7C with the host's IEL contract, which needs no structure, consistency or
' emptiness members, only navigation and electronic-file output. Initialize sets the shared host
' type to IEL, so Printpdf then passes IEL=True and picks the report language from the user's UI
' culture. Electronic output comes from an ElectronicFiling object built from the given return.
Imports GarmeVel.modUtilities

Namespace PluginInterface3
Public Class Plugin
    Implements IIELReturn
#Region "Member Variables"
    Private NavControl As GarmeVel.NavigationControl ' User Control
#End Region

    Public Sub Dispose() Implements IIELReturn.Dispose
    End Sub

    Public Property Host() As IPluginHost Implements IIELReturn.Host
        Get
            ' Kept in its own variable, MyHost3, apart from the hosts of the withholding and
            ' annual plug-ins.
            Return MyHost3
        End Get
        Set(ByVal value As IPluginHost)
            MyHost3 = value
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

    Public ReadOnly Property RelatedControl(ByVal TaxReturn As GarmeVel.IELTaxReturn) As System.Windows.Forms.Control Implements IIELReturn.RelatedControl
        Get
            ' A fresh control is built from the IEL return on every read, replacing the previous
            ' one held in NavControl.
            NavControl = New GarmeVel.NavigationControl(TaxReturn)
            Return NavControl
        End Get
    End Property

    Public Sub ReloadSettings() Implements IIELReturn.ReloadSettings
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property ReturnType() As IELReturnTypeEnum Implements IIELReturn.ReturnType
        Get
            Return IELReturnTypeEnum.F4807C
        End Get
    End Property

    Public ReadOnly Property Version() As String Implements IIELReturn.Version
        Get
            Return MyVersion
        End Get
    End Property

    Public Function GetElectronicFileData(ByVal TaxReturn As GarmeVel.IELTaxReturn) As String Implements IIELReturn.GetElectronicFileData
        Return Nothing
    End Function

    Public Function GetElectronicFileData4806X(ByVal TaxReturn As GarmeVel.IELTaxReturn, ByRef F4806A As Boolean, ByRef F4806B As Boolean, ByRef F4806C As Boolean, ByRef F4806D As Boolean, ByRef F4806Atxt As String, ByRef F4806Btxt As String, ByRef F4806Ctxt As String, ByRef F4806Dtxt As String, ByRef F4805txt As String) As Boolean Implements IIELReturn.GetElectronicFileData4806X
        ' A new ElectronicFiling object is built per call. Only the F4806Dtxt and F4805txt
        ' arguments are handed to CreateDiskIEL, and its Boolean result is returned unchanged.
        Dim ElectronicF4807C As New ElectronicFiling(TaxReturn)
        Return ElectronicF4807C.CreateDiskIEL(F4806Dtxt, F4805txt)

    End Function

End Class
End Namespace
