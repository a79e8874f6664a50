' Exposes one F4806B1 plug-in to three host interfaces: IEL electronic filing, annual returns and
' withholding (informative) returns. Nearly every member passes straight through to shared values
' and routines in GarmeVel, so the three classes differ mainly in which host slot they use and
' which return type they accept. Each Initialize writes its own value into GarmeVel.MyHostType.
' Printpdf reads that value to decide how to cast the tax return it receives. So the host whose
' return is later printed must be the one whose Initialize ran last.
Imports PluginInterfaceIEL
Imports PluginInterfaceInfo
Imports PluginInterfaceANN


Namespace PluginInterface3

    ''' <summary>
    ''' Entry point for the IEL host. All three Plugin classes share module state in GarmeVel, so
    ''' the most recent Initialize sets the host type the printing code follows.
    ''' </summary>
    Public Class Plugin : Implements IIELReturn

#Region " Declarations "

        ''' <summary>
        ''' Holds the control built by the latest RelatedControl read; each read replaces it with a
        ''' new instance.
        ''' </summary>
        Private NavControl As NavigationControl

#End Region

#Region " IIELPluginobject "

        ''' <summary>
        ''' Empty because the class owns no resources: the host and all other state live in
        ''' GarmeVel.
        ''' </summary>
        Public Sub Dispose() Implements IIELReturn.Dispose
        End Sub

        ''' <summary>
        ''' Stored in MyHost3, a slot separate from MyHost1 and MyHost2, so connecting the IEL host
        ''' does not overwrite the annual or withholding hosts.
        ''' </summary>
        Public Property Host() As IPluginHost Implements IIELReturn.Host
            Get
                Return GarmeVel.MyHost3
            End Get
            Set(ByVal value As IPluginHost)
                GarmeVel.MyHost3 = value
            End Set
        End Property


        ''' <summary>
        ''' Marks IEL as the active host type. Printpdf then casts the return to IELTaxReturn and
        ''' adds e-filing status parameters instead of the demo evaluation watermark.
        ''' </summary>
        Public Sub Initialize() Implements IIELReturn.Initialize
            GarmeVel.MyHostType = modUtilities.ReturnType.IEL
        End Sub


        Public ReadOnly Property Name() As String Implements IIELReturn.Name
            Get
                Return GarmeVel.MyName
            End Get
        End Property

        ''' <summary>
        ''' Each read builds a fresh NavigationControl around the given return, so the host gets a
        ''' new control every time it asks.
        ''' </summary>
        Public ReadOnly Property RelatedControl(ByVal TaxReturn As IELTaxReturn) As Control Implements IIELReturn.RelatedControl
            Get
                NavControl = New NavigationControl(TaxReturn)
                Return NavControl
            End Get
        End Property

        ''' <summary>
        ''' Reloads My.Settings from its stored values, replacing any in-memory changes that were
        ''' not saved.
        ''' </summary>
        Public Sub ReloadSettings() Implements IIELReturn.ReloadSettings
            My.Settings.Reload()

        End Sub

        ''' <summary>
        ''' Fixed value: this plug-in always reports itself as the F4806B1 return type to the IEL
        ''' host.
        ''' </summary>
        Public ReadOnly Property ReturnType() As IELReturnTypeEnum Implements IIELReturn.ReturnType
            Get
                Return IELReturnTypeEnum.F4806B1
            End Get
        End Property

        Public ReadOnly Property Version() As String Implements IIELReturn.Version
            Get
                Return GarmeVel.MyVersion
            End Get
        End Property


        ''' <summary>
        ''' Wraps the return in an ElectronicFiling object and returns the text that CreateDiskIEL
        ''' produces.
        ''' </summary>
        Public Function GetElectronicFileData(ByVal TaxReturn As IELTaxReturn) As String Implements IIELReturn.GetElectronicFileData
            Dim E As ElectronicFiling = New ElectronicFiling(TaxReturn)
            Return E.CreateDiskIEL()
        End Function


        ''' <summary>
        ''' Always returns False and assigns none of the ByRef flags or texts, so the caller's
        ''' variables keep whatever values they held before the call.
        ''' </summary>
        Public Function GetElectronicFileData4806X(ByVal TaxReturn As IELTaxReturn, ByRef F4806A As Boolean, ByRef F4806B As Boolean, ByRef F4806C As Boolean, ByRef F4806D As Boolean, _
        ByRef F4806Atxt As String, ByRef F4806Btxt As String, ByRef F4806Ctxt As String, ByRef F4806Dtxt As String, ByRef F4805txt As String) As Boolean Implements IIELReturn.GetElectronicFileData4806X
            Return False

        End Function

#End Region

    End Class

End Namespace

Namespace PluginInterface2


    ''' <summary>
    ''' Annual-return entry point; it keeps its host in MyHost1 and otherwise shares every value
    ''' with the other entries.
    ''' </summary>
    Public Class Plugin : Implements AnnualReturn

#Region " Declarations "
        Private NavControl As NavigationControl
#End Region

#Region " AnnualPlugin "

        Public ReadOnly Property ActivationCode() As Integer Implements AnnualReturn.ActivationCode
            Get
                Return GarmeVel.MyActivationCode
            End Get
        End Property

        ''' <summary>
        ''' Passes only the return's open file connection, so the shared routine works on whatever
        ''' database the host already opened.
        ''' </summary>
        Public Function CreateStructure(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean Implements AnnualReturn.CreateStructure
            Return GarmeVel.MyCreateStructure(AnnualTaxReturn.FileConnection)
        End Function

        Public ReadOnly Property Description() As String Implements AnnualReturn.Description
            Get
                Return GarmeVel.MyDescription
            End Get
        End Property

        Public Sub Dispose() Implements AnnualReturn.Dispose
        End Sub

        ''' <summary>
        ''' Same pattern as CreateStructure: the shared routine gets the return's connection and
        ''' returns its result unchanged.
        ''' </summary>
        Public Function FileConsistency(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean Implements AnnualReturn.FileConsistency
            Return GarmeVel.MyFileConsistency(AnnualTaxReturn.FileConnection)
        End Function

        Public Property Host() As IPluginHost Implements AnnualReturn.Host
            Get
                Return GarmeVel.MyHost1
            End Get
            Set(ByVal value As IPluginHost)
                GarmeVel.MyHost1 = value
            End Set
        End Property

        ''' <summary>
        ''' The IsAnnualReturn argument is ignored; the host type is set to ANNUAL either way. That
        ''' makes Printpdf read its templates from the INFO application folder.
        ''' </summary>
        Public Sub Initialize(ByVal IsAnnualReturn As Boolean) Implements AnnualReturn.Initialize
            GarmeVel.MyHostType = modUtilities.ReturnType.ANNUAL
        End Sub

        ''' <summary>
        ''' Needs both the connection and the entity ID, because the shared check is scoped to one
        ''' entity in the file.
        ''' </summary>
        Public ReadOnly Property IsEmpty(ByVal AnnualTaxReturn As AnnualTaxReturn) As Boolean Implements AnnualReturn.IsEmpty
            Get
                Return GarmeVel.MyIsEmpty(AnnualTaxReturn.FileConnection, AnnualTaxReturn.EntityID)
            End Get
        End Property

        Public ReadOnly Property Name() As String Implements AnnualReturn.Name
            Get
                Return GarmeVel.MyName
            End Get
        End Property

        Public ReadOnly Property RelatedControl(ByVal AnnualTaxReturn As AnnualTaxReturn) As Control Implements AnnualReturn.RelatedControl
            Get
                NavControl = New NavigationControl(AnnualTaxReturn)
                Return NavControl
            End Get
        End Property

        ''' <summary>
        ''' Reloads settings directly, unlike the withholding entry, which goes through
        ''' GarmeVel.MyReloadSettings.
        ''' </summary>
        Public Sub ReloadSettings() Implements AnnualReturn.ReloadSettings
            My.Settings.Reload()
        End Sub

        Public ReadOnly Property ReturnGroup() As String Implements AnnualReturn.ReturnGroup
            Get
                Return GarmeVel.MyReturnGroup
            End Get
        End Property

        ''' <summary>
        ''' The literal 0 converts to the AnnualType member whose value is zero.
        ''' </summary>
        Public ReadOnly Property ReturnType() As AnnualType Implements AnnualReturn.ReturnType
            Get
                Return 0
            End Get
        End Property

        Public ReadOnly Property Version() As String Implements AnnualReturn.Version
            Get
                Return GarmeVel.MyVersion
            End Get
        End Property

#End Region

    End Class

End Namespace


Namespace PluginInterface


    ''' <summary>
    ''' Withholding-return entry point; it keeps its host in MyHost2 and marks the host type as
    ''' PARENT.
    ''' </summary>
    Public Class Plugin : Implements WithholdingReturn


#Region " Declarations "
        Private NavControl As NavigationControl
#End Region

#Region " WithholdingPlugin "

        Public ReadOnly Property ActivationCode() As Integer Implements WithholdingReturn.ActivationCode
            Get
                Return GarmeVel.MyActivationCode
            End Get
        End Property

        Public Function CreateStructure(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean Implements WithholdingReturn.CreateStructure
            Return GarmeVel.MyCreateStructure(InformativeTaxReturn.FileConnection)
        End Function

        Public ReadOnly Property Description() As String Implements WithholdingReturn.Description
            Get
                Return GarmeVel.MyDescription
            End Get
        End Property

        Public Sub Dispose() Implements WithholdingReturn.Dispose
        End Sub

        Public Function FileConsistency(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean Implements WithholdingReturn.FileConsistency
            Return GarmeVel.MyFileConsistency(InformativeTaxReturn.FileConnection)
        End Function

        Public Property Host() As IPluginHost Implements WithholdingReturn.Host
            Get
                Return GarmeVel.MyHost2
            End Get
            Set(ByVal value As IPluginHost)
                GarmeVel.MyHost2 = value
            End Set
        End Property

        ''' <summary>
        ''' PARENT makes Printpdf cast the return to InformativeTaxReturn and apply the demo or
        ''' settings watermark rules.
        ''' </summary>
        Public Sub Initialize() Implements WithholdingReturn.Initialize
            GarmeVel.MyHostType = modUtilities.ReturnType.PARENT
        End Sub

        Public ReadOnly Property IsEmpty(ByVal InformativeTaxReturn As InformativeTaxReturn) As Boolean Implements WithholdingReturn.IsEmpty
            Get
                Return GarmeVel.MyIsEmpty(InformativeTaxReturn.FileConnection, InformativeTaxReturn.EntityID)
            End Get
        End Property

        Public ReadOnly Property Name() As String Implements WithholdingReturn.Name
            Get
                Return GarmeVel.MyName
            End Get
        End Property

        ''' <summary>
        ''' Expiration data comes from shared GarmeVel values, so all three entries would report the
        ''' same licensing state.
        ''' </summary>
        Public ReadOnly Property NextExpirationDate() As String Implements WithholdingReturn.NextExpirationDate
            Get
                Return GarmeVel.MyNextExpirationDate
            End Get
        End Property

        Public ReadOnly Property RelatedControl(ByVal InformativeTaxReturn As InformativeTaxReturn) As Control Implements WithholdingReturn.RelatedControl
            Get
                NavControl = New NavigationControl(InformativeTaxReturn)
                Return NavControl
            End Get
        End Property

        ''' <summary>
        ''' Delegates to the shared routine instead of calling My.Settings.Reload directly.
        ''' </summary>
        Public Sub ReloadSettings() Implements WithholdingReturn.ReloadSettings
            GarmeVel.MyReloadSettings()
        End Sub

        Public ReadOnly Property RemainingDays() As Integer Implements WithholdingReturn.RemainingDays
            Get
                Return GarmeVel.MyRemainingDays
            End Get
        End Property

        Public ReadOnly Property ReturnGroup() As String Implements WithholdingReturn.ReturnGroup
            Get
                Return GarmeVel.MyReturnGroup
            End Get
        End Property

        Public ReadOnly Property ReturnType() As WithholdingType Implements WithholdingReturn.ReturnType
            Get
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' The date range is passed through as the host's strings, with no parsing or validation
        ''' here.
        ''' </summary>
        Public Function TransferInformationToReturn(ByVal InformativeTaxReturn As InformativeTaxReturn, ByVal dateFrom As String, ByVal dateTo As String) As Boolean Implements WithholdingReturn.TransferInformationToReturn
            Return GarmeVel.MyTransferInformationToReturn(InformativeTaxReturn, dateFrom, dateTo)
        End Function

        Public ReadOnly Property Version() As String Implements WithholdingReturn.Version
            Get
                Return GarmeVel.MyVersion
            End Get
        End Property

        Public ReadOnly Property TransferFromReturn() As Boolean Implements WithholdingReturn.TransferFromReturn
            Get
                Return GarmeVel.MyTransferFromReturn
            End Get
        End Property

        ''' <summary>
        ''' Returns Nothing, so the host receives no module-version list from this plug-in.
        ''' </summary>
        Public ReadOnly Property ModuleVersions() As System.Collections.Specialized.StringCollection Implements WithholdingReturn.ModuleVersions
            Get
                Return Nothing
            End Get
        End Property

#End Region

    End Class

End Namespace
