' Connects the F4806X return to the IEL host. The host is kept in modUtilities.MyHost3. Initialize
' sets the shared host type to IEL, which makes the print routines pass IEL=True and a
' culture-based language to the reports. Electronic filing content for the four forms comes from
' ElectronicFiling.CreateDiskIEL, which receives the caller's ByRef flags and texts.
Imports System
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports GarmeVel.BaseForm
Imports ETProIELLib
Imports System.Windows.Forms

Namespace PluginInterface3
    Public Class Plugin
        Implements IIELReturn


        ''' <summary>
        ''' Last control handed out by RelatedControl, replaced on every read.
        ''' </summary>
        Private NavControl As GarmeVel.NavigationControl

#Region "Required by GarmeVel 5.00 and newer"

        Public Sub Dispose() Implements IIELReturn.Dispose
        End Sub

        Public Property Host() As IPluginHost Implements IIELReturn.Host
            Get
                Return GarmeVel.modUtilities.MyHost3
            End Get
            Set(ByVal Value As IPluginHost)
                GarmeVel.modUtilities.MyHost3 = Value
            End Set
        End Property

        Public Sub Initialize() Implements IIELReturn.Initialize
            ' With the type set to IEL, the print routines set the report language from the UI
            ' culture instead of fixing it to ENG.
            GarmeVel.modUtilities.MyHostType = GarmeVel.modUtilities.ReturnType.IEL
        End Sub

        Public ReadOnly Property Name() As String Implements IIELReturn.Name
            Get
                Return GarmeVel.modUtilities.MyName
            End Get
        End Property

        Public ReadOnly Property RelatedControl(ByVal TaxReturn As IELTaxReturn) As System.Windows.Forms.Control Implements IIELReturn.RelatedControl
            Get
                ' The navigation control is built here from an IEL tax return rather than an
                ' informative or annual one.
                Me.NavControl = New GarmeVel.NavigationControl(TaxReturn)
                Return Me.NavControl
            End Get
        End Property

        '*** Not sure this is done by a plug-in or here.
        Public Sub ReloadSettings() Implements IIELReturn.ReloadSettings
            ' Unlike the other plugins, this reloads My.Settings directly; that includes
            ' DuplexPrintingINFO, which Printpdf.Print reads.
            My.Settings.Reload()
        End Sub

        Public ReadOnly Property ReturnType() As IELReturnTypeEnum Implements IIELReturn.ReturnType
            Get
                ' The host's F4806X slot.
                Return IELReturnTypeEnum.F4806X
            End Get
        End Property

        Public ReadOnly Property Version() As String Implements IIELReturn.Version
            Get
                Return GarmeVel.modUtilities.MyVersion
            End Get
        End Property

#End Region

        Public Function GetElectronicFileData(ByVal TaxReturn As GarmeVel.IELTaxReturn) As String Implements IIELReturn.GetElectronicFileData

            ' The per-form content is produced by GetElectronicFileData4806X, not by this method.
            Return True

        End Function
        ' CR11 New function 4806X
        Public Function GetElectronicFileData4806X(ByVal TaxReturn As GarmeVel.IELTaxReturn, ByRef F4806A As Boolean, ByRef F4806B As Boolean, ByRef F4806C As Boolean, ByRef F4806D As Boolean, ByRef F4806Atxt As String, ByRef F4806Btxt As String, ByRef F4806Ctxt As String, ByRef F4806Dtxt As String, ByRef F4805txt As String) As Boolean Implements IIELReturn.GetElectronicFileData4806X

            ' A new filing object is created per call and bound to the given return.
            Dim WCISform As GarmeVel.ElectronicFiling = New GarmeVel.ElectronicFiling(TaxReturn)
            ' The flags and text arguments are passed on ByRef, so any values CreateDiskIEL
            ' assigns reach the caller, and its Boolean result is returned as is.
            Return WCISform.CreateDiskIEL(F4806A, F4806B, F4806C, F4806D, F4806Atxt, F4806Btxt, F4806Ctxt, F4806Dtxt, F4805txt)

        End Function

    End Class

End Namespace
