Imports GarmeVel.modUtilities

Namespace PluginInterface3
''' <summary>
''' Entry point when the host runs in electronic filing mode: the host's F4807D slot (480.7D and,
''' through IELTaxReturn.SelectedFormTypeEnum.F4807DC, its corrections).
''' </summary>
Public Class Plugin
    Implements IIELReturn
#Region "Member Variables"
    Private NavControl As GarmeVel.NavigationControl ' User Control
#End Region

    Public Sub Dispose() Implements IIELReturn.Dispose
    End Sub

    Public Property Host() As IPluginHost Implements IIELReturn.Host
        Get
            Return MyHost3
        End Get
        Set(ByVal value As IPluginHost)
            MyHost3 = value
        End Set
    End Property

    Public Sub Initialize() Implements IIELReturn.Initialize
        ' Print reads this same field, so whichever plug-in ran Initialize last decides the IEL
        ' and Language report parameters.
        MyHostType = modUtilities.ReturnType.IEL
    End Sub

    Public ReadOnly Property Name() As String Implements IIELReturn.Name
        Get
            Return MyName
        End Get
    End Property

    Public ReadOnly Property RelatedControl(ByVal TaxReturn As GarmeVel.IELTaxReturn) As System.Windows.Forms.Control Implements IIELReturn.RelatedControl
        Get
            NavControl = New GarmeVel.NavigationControl(TaxReturn)
            Return NavControl
        End Get
    End Property

    Public Sub ReloadSettings() Implements IIELReturn.ReloadSettings
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property ReturnType() As IELReturnTypeEnum Implements IIELReturn.ReturnType
        Get
            Return IELReturnTypeEnum.F4807D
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

    ''' <summary>
    ''' The 480.7D text goes back in the F4806Dtxt slot and the 480.5 summary in F4805txt; the
    ''' F4806D flag tells whether the text was built.
    ''' </summary>
    Public Function GetElectronicFileData4806X(ByVal TaxReturn As GarmeVel.IELTaxReturn, ByRef F4806A As Boolean, ByRef F4806B As Boolean, ByRef F4806C As Boolean, ByRef F4806D As Boolean, ByRef F4806Atxt As String, ByRef F4806Btxt As String, ByRef F4806Ctxt As String, ByRef F4806Dtxt As String, ByRef F4805txt As String) As Boolean Implements IIELReturn.GetElectronicFileData4806X
        Dim ElectronicF4807D As New ElectronicFiling(TaxReturn)
        F4806D = ElectronicF4807D.CreateDiskIEL(F4806Dtxt, F4805txt)
        Return F4806D

    End Function

End Class
End Namespace
