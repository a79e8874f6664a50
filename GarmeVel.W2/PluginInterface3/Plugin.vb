#If CONFIG <> "REF" Then

Namespace PluginInterface3
''' <summary>
''' Entry point for the IEL host. It shares module state such as MyHostType, MyName and MyVersion
''' with the plugin classes the other hosts load.
''' </summary>
Public Class Plugin
    Implements IIELReturn
    Dim NavControl As NavigationControl

    Sub Dispose() Implements IIELReturn.Dispose

    End Sub

    Public Property Host() As IPluginHost Implements IIELReturn.Host
        Get
            ' Each host interface keeps its own host slot (MyHost3 here, MyHost1 and MyHost2
            ' elsewhere), so setting one never replaces another's.
            Return MyHost3
        End Get
        Set(ByVal value As IPluginHost)
            MyHost3 = value
        End Set
    End Property

    Sub Initialize() Implements IIELReturn.Initialize
        ' The print routines check MyHostType, so only returns opened from this host get the IEL
        ' parameter set to True and a culture-based language.
        MyHostType = modUtilities.ReturnType.IEL
    End Sub

    Public ReadOnly Property Name() As String Implements IIELReturn.Name
        Get
            Return MyName
        End Get
    End Property

    Public ReadOnly Property RelatedControl(ByVal TaxReturn As IELTaxReturn) As Control Implements IIELReturn.RelatedControl
        Get
            ' Every read builds a new control and replaces the one held in NavControl.
            NavControl = New NavigationControl(TaxReturn)
            Return NavControl
        End Get
    End Property

    Sub ReloadSettings() Implements IIELReturn.ReloadSettings
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property ReturnType() As IELReturnTypeEnum Implements IIELReturn.ReturnType
        Get
            Return IELReturnTypeEnum.W2
        End Get
    End Property

    Public ReadOnly Property Version() As String Implements IIELReturn.Version
        Get
            Return MyVersion
        End Get
    End Property
    Public Function GetElectronicFileData(ByVal TaxReturn As IELTaxReturn) As String Implements IIELReturn.GetElectronicFileData
        Dim EFile As New ElectronicFiling(TaxReturn)
        ' Only the Department of the Treasury destination is produced for this host.
        Return EFile.GetDiskString(ElectronicFiling.W2EFileDestination.DeptOfTheTreasury)

    End Function

    Function GetElectronicFileData4806X(ByVal TaxReturn As IELTaxReturn, ByRef F4806A As Boolean, ByRef F4806B As Boolean, ByRef F4806C As Boolean, _
    ByRef F4806D As Boolean, ByRef F4806Atxt As String, ByRef F4806Btxt As String, _
    ByRef F4806Ctxt As String, ByRef F4806Dtxt As String, ByRef F4805txt As String) As Boolean Implements IIELReturn.GetElectronicFileData4806X
        ' F4806Atxt, F4806Btxt, F4806Ctxt, F4806Dtxt String will be the extract from form 4806
        ' F4805 string will be the electronic data extract for form w-2
        ' if Your Form is requested then toggle the corresponding Flag F4806A, F4806B, F4806C, F4806D.
        'only if Form 4806 is requested then the file extract for form 4805 data should be populated


        Return True
    End Function

End Class


End Namespace

#End If
