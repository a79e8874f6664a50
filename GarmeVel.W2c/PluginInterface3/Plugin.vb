' Exposes the W-2c module to the host through IIELReturn, providing its navigation control and
' electronic-filing text. The host reference is kept in MyHost3, apart from the other plugins'
' slots. Initialize sets the shared MyHostType to IEL, which is the one case in which Printpdf
' passes IEL as True and picks the report language from the UI culture. Electronic-file text comes
' from a new ElectronicFiling object built for each request.
Namespace PluginInterface3
Public Class Plugin
    Implements IIELReturn

    ''' <summary>
    ''' Holds the control from the most recent RelatedControl read.
    ''' </summary>
    Private NavControl As NavigationControl

    Public Sub Dispose() Implements IIELReturn.Dispose

    End Sub

    Public Property Host() As IPluginHost Implements IIELReturn.Host
        Get
            Return MyHost3
        End Get
        Set(ByVal Value As IPluginHost)
            MyHost3 = Value
        End Set
    End Property

    Public Sub Initialize() Implements IIELReturn.Initialize
        ' Setting IEL here changes the parameters Printpdf passes on later prints.
        MyHostType = modUtilities.ReturnType.IEL
    End Sub

    Public ReadOnly Property name() As String Implements IIELReturn.Name
        Get
            Return MyName
        End Get
    End Property

    Public ReadOnly Property RelatedControl(ByVal TaxReturn As IELTaxReturn) As System.Windows.Forms.Control Implements IIELReturn.RelatedControl
        Get
            ' A new control is built from the IEL return on every read.
            NavControl = New NavigationControl(TaxReturn)
            Return NavControl
        End Get
    End Property

    Public Sub ReloadSettings() Implements IIELReturn.ReloadSettings
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property ReturnType() As IELReturnTypeEnum Implements IIELReturn.ReturnType
        Get
            Return IELReturnTypeEnum.W2c
        End Get
    End Property

    Public ReadOnly Property Version() As String Implements IIELReturn.Version
        Get
            Return MyVersion
        End Get
    End Property

    Public Function GetElectronicFileData(ByVal TaxReturn As IELTaxReturn) As String Implements IIELReturn.GetElectronicFileData
        ' Each call builds its own ElectronicFiling from the given return; nothing is cached
        ' between calls.
        Dim ElectronicFile As New ElectronicFiling(TaxReturn)
        ' Only the DeptOfTheTreasury destination is requested here.
        Return ElectronicFile.GetDiskString(ElectronicFiling.W2EFileDestination.DeptOfTheTreasury)
    End Function

    Public Function GetElectronicFileData4806X(ByVal TaxReturn As IELTaxReturn, ByRef F4806A As Boolean, ByRef F4806B As Boolean, ByRef F4806C As Boolean, ByRef F4806D As Boolean, ByRef F4806Atxt As String, ByRef F4806Btxt As String, ByRef F4806Ctxt As String, ByRef F4806Dtxt As String, ByRef F4805txt As String) As Boolean Implements IIELReturn.GetElectronicFileData4806X
        ' Returns False without assigning any ByRef argument, so the caller's flags and strings
        ' keep the values they had when passed in.
        Return False
    End Function
End Class
End Namespace
