' Defines the contract between a host application and its filing plugins. A plugin reports its
' ReturnType and, given an IELTaxReturn, builds electronic file text. It can also supply a control
' that the host places in the panel from TaxReturnContainer. The host in turn exposes application
' paths, the current tax year and an event raised when the selected entity changes.
Namespace PluginInterface3
    Public Enum IELReturnTypeEnum
        W2 = 0
        W2c
        F499R3
        F4805
        F4806X              '2018 made up form number
        F4806B1             '2018 made up form number
        F48030
        F4807C
        F4807D
    End Enum

Public Interface IIELReturn


    Property Host() As IPluginHost
    ReadOnly Property Name() As String
    ReadOnly Property Version() As String
    ReadOnly Property ReturnType() As IELReturnTypeEnum
    ReadOnly Property RelatedControl(ByVal TaxReturn As IELTaxReturn) As System.Windows.Forms.Control


    Function GetElectronicFileData(ByVal TaxReturn As IELTaxReturn) As String

    ''' <summary>
    ''' Besides its Boolean result, this hands back several outputs through ByRef arguments: one
    ''' flag and one text for each 4806 variant, plus a 4805 text.
    ''' </summary>
    Function GetElectronicFileData4806X(ByVal TaxReturn As IELTaxReturn, ByRef F4806A As Boolean, ByRef F4806B As Boolean, ByRef F4806C As Boolean, ByRef F4806D As Boolean, ByRef F4806Atxt As String, ByRef F4806Btxt As String, ByRef F4806Ctxt As String, ByRef F4806Dtxt As String, ByRef F4805txt As String) As Boolean
    Sub Initialize()
    Sub Dispose()
    Sub ReloadSettings()
End Interface
Public Interface IPluginHost

    ReadOnly Property TaxReturnContainer(ByVal TaxReturn As IELTaxReturn) As System.Windows.Forms.Panel
    ReadOnly Property ApplicationPath() As String
    ReadOnly Property ErrorHandler() As VALRENO.Utilities.ErrorHandler

    ReadOnly Property ApplicationDataPath() As String
    ReadOnly Property CurrentTaxYear() As String
    Sub FindPlugins(ByVal Path As String)

    Event OnEntitySelectedChanged(ByVal IELTaxReturn As IELTaxReturn)

End Interface
End Namespace
