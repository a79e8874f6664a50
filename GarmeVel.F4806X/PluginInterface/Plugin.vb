' Adapts the GarmeVel utility module to the WithholdingReturn plugin contract. Nearly every member
' forwards to a matching modUtilities member, passing the return's FileConnection and EntityID
' where the call needs them. The host is kept in the module-level slot MyHost2 rather than on the
' instance. Initialize writes the shared MyHostType, which the other plugin classes also write, so
' whichever Initialize ran last decides the value. RelatedControl builds a fresh navigation
' control on every read.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms

Namespace PluginInterface

    Public Class Plugin
        Implements WithholdingReturn

        ''' <summary>
        ''' Holds the control last handed out by RelatedControl; each read of RelatedControl
        ''' replaces it.
        ''' </summary>
        Private NavControl As GarmeVel.NavigationControl

#Region "Required by GarmeVel Ver"

        Public ReadOnly Property ActivationCode() As Integer Implements WithholdingReturn.ActivationCode
            Get
                ActivationCode = GarmeVel.modUtilities.MyActivationCode
            End Get
        End Property

        Public Function CreateStructure(ByVal InformativeTaxReturn As GarmeVel.InformativeTaxReturn) As Boolean Implements WithholdingReturn.CreateStructure
            ' The structure is built on the connection the return carries; the plugin keeps no
            ' connection of its own.
            Return GarmeVel.modUtilities.MyCreateStructure(InformativeTaxReturn.FileConnection) 'Same for individual and company??
        End Function

        Public ReadOnly Property Description() As String Implements WithholdingReturn.Description
            Get
                Return GarmeVel.modUtilities.MyDescription
            End Get
        End Property

        ''' <summary>
        ''' Nothing is released here; apart from NavControl, all state lives in modUtilities.
        ''' </summary>
        Public Sub Dispose() Implements WithholdingReturn.Dispose
        End Sub

        Public Function FileConsistency(ByVal InformativeTaxReturn As GarmeVel.InformativeTaxReturn) As Boolean Implements WithholdingReturn.FileConsistency
            '*** QUESTION: Is this check the same for INDIVIDUAL and COMPANY return types?
            Dim db As OleDbConnection = InformativeTaxReturn.FileConnection
            ' The result is whatever the shared consistency check reports for the return's
            ' connection.
            FileConsistency = GarmeVel.modUtilities.MyFileConsistency(db)


        End Function

        ''' <summary>
        ''' Host is stored in modUtilities.MyHost2, so every instance of this class reads and writes
        ''' the same host.
        ''' </summary>
        Public Property Host() As IPluginHost Implements WithholdingReturn.Host
            Get
                Return GarmeVel.modUtilities.MyHost2
            End Get
            Set(ByVal Value As IPluginHost)
                GarmeVel.modUtilities.MyHost2 = Value
            End Set
        End Property

        Public Sub Initialize() Implements WithholdingReturn.Initialize
            ' The print routines compare the host type with IEL; PARENT takes their non-IEL path.
            GarmeVel.modUtilities.MyHostType = GarmeVel.modUtilities.ReturnType.PARENT
        End Sub

        ''' <summary>
        ''' Emptiness is judged for one entity only, identified by the return's EntityID on its file
        ''' connection.
        ''' </summary>
        Public ReadOnly Property IsEmpty(ByVal InformativeTaxReturn As GarmeVel.InformativeTaxReturn) As Boolean Implements WithholdingReturn.IsEmpty
            Get
                Return GarmeVel.modUtilities.MyIsEmpty(InformativeTaxReturn.FileConnection, InformativeTaxReturn.EntityID)
            End Get
        End Property

        Public ReadOnly Property Name() As String Implements WithholdingReturn.Name
            Get
                Return GarmeVel.modUtilities.MyName
            End Get
        End Property

        Public ReadOnly Property NextExpirationDate() As String Implements WithholdingReturn.NextExpirationDate
            Get
                Return GarmeVel.modUtilities.MyNextExpirationDate
            End Get
        End Property

        Public ReadOnly Property RelatedControl(ByVal InformativeTaxReturn As GarmeVel.InformativeTaxReturn) As System.Windows.Forms.Control Implements WithholdingReturn.RelatedControl
            Get
                ' A new control bound to the given return is built on every read, and the previous
                ' one is no longer referenced by this plugin.
                Me.NavControl = New GarmeVel.NavigationControl(InformativeTaxReturn)
                Return Me.NavControl
            End Get
        End Property

        Public Sub ReloadSettings() Implements WithholdingReturn.ReloadSettings
            GarmeVel.modUtilities.MyReloadSettings()
        End Sub

        Public ReadOnly Property RemainingDays() As Integer Implements WithholdingReturn.RemainingDays
            Get
                Return GarmeVel.modUtilities.MyRemainingDays
            End Get
        End Property

        Public ReadOnly Property ReturnGroup() As String Implements WithholdingReturn.ReturnGroup
            Get
                Return GarmeVel.modUtilities.MyReturnGroup
            End Get
        End Property

        Public ReadOnly Property ReturnType() As WithholdingType Implements WithholdingReturn.ReturnType
            Get
                ' The same type is reported whatever return the host is working with.
                Return WithholdingType.AnnualReturn
            End Get
        End Property

        Public Function TransferInformationToReturn(ByVal InformativeTaxReturn As GarmeVel.InformativeTaxReturn, ByVal dateFrom As String, ByVal dateTo As String) As Boolean Implements WithholdingReturn.TransferInformationToReturn
            ' The date range is passed on as strings, unparsed, together with the whole return
            ' object.
            Return GarmeVel.modUtilities.MyTransferInformationToReturn(InformativeTaxReturn, dateFrom, dateTo)
        End Function

        Public ReadOnly Property Version() As String Implements WithholdingReturn.Version
            Get
                Return GarmeVel.modUtilities.MyVersion
            End Get
        End Property

#End Region

#Region "Newly Added for ET Ver 4.00"

        Public ReadOnly Property TransferFromReturn() As Boolean Implements WithholdingReturn.TransferFromReturn
            Get
                ' The flag comes straight from module state, so it can change between reads if
                ' that state changes.
                TransferFromReturn = GarmeVel.modUtilities.MyThisTransferFromReturn
            End Get

        End Property

        Public ReadOnly Property ModuleVersions() As System.Collections.Specialized.StringCollection Implements WithholdingReturn.ModuleVersions
            Get
                ' Callers receive Nothing here, not an empty collection.
                Return Nothing
            End Get
        End Property

#End Region

    End Class

End Namespace
