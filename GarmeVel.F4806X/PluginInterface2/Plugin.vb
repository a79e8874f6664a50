' Adapts the same GarmeVel utility module to the AnnualReturn contract, taking AnnualTaxReturn
' objects instead of informative returns. Members forward to modUtilities exactly as the
' withholding plugin does. The host is kept in its own module slot, MyHost1, and Initialize sets
' the shared host type to ANNUAL.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms


Namespace PluginInterface2

    Public Class Plugin
        Implements AnnualReturn

        ''' <summary>
        ''' Holds the control last returned by RelatedControl and is overwritten on each read.
        ''' </summary>
        Private NavControl As GarmeVel.NavigationControl

#Region "Required by GarmeVel Ver"

        Public ReadOnly Property ActivationCode() As Integer Implements AnnualReturn.ActivationCode
            Get
                ActivationCode = GarmeVel.modUtilities.MyActivationCode
            End Get
        End Property

        Public Function CreateStructure(ByVal AnnualTaxReturn As GarmeVel.AnnualTaxReturn) As Boolean Implements AnnualReturn.CreateStructure
            ' Uses the same structure routine as the withholding plugin, run on the annual
            ' return's connection.
            Return GarmeVel.modUtilities.MyCreateStructure(AnnualTaxReturn.FileConnection) 'Same for individual and company??
        End Function

        Public ReadOnly Property Description() As String Implements AnnualReturn.Description
            Get
                Return GarmeVel.modUtilities.MyDescription
            End Get
        End Property

        Public Sub Dispose() Implements AnnualReturn.Dispose
        End Sub

        Public Function FileConsistency(ByVal AnnualTaxReturn As GarmeVel.AnnualTaxReturn) As Boolean Implements AnnualReturn.FileConsistency
            '*** QUESTION: Is this check the same for INDIVIDUAL and COMPANY return types?
            Dim db As OleDbConnection = AnnualTaxReturn.FileConnection
            FileConsistency = GarmeVel.modUtilities.MyFileConsistency(db)
        End Function

        Public Property Host() As IPluginHost Implements AnnualReturn.Host
            Get
                ' MyHost1 is separate from the withholding plugin's MyHost2, so the two plugins
                ' can hold different hosts at once.
                Return GarmeVel.modUtilities.MyHost1
            End Get
            Set(ByVal Value As IPluginHost)
                GarmeVel.modUtilities.MyHost1 = Value
            End Set
        End Property

        Public Sub Initialize(ByVal IsAnnualReturn As Boolean) Implements AnnualReturn.Initialize
            ' The IsAnnualReturn argument is not read; the host type becomes ANNUAL whatever is
            ' passed.
            GarmeVel.modUtilities.MyHostType = GarmeVel.modUtilities.ReturnType.ANNUAL

        End Sub

        Public ReadOnly Property IsEmpty(ByVal AnnualTaxReturn As GarmeVel.AnnualTaxReturn) As Boolean Implements AnnualReturn.IsEmpty
            Get
                ' Checks only the entity named by the annual return's EntityID.
                Return GarmeVel.modUtilities.MyIsEmpty(AnnualTaxReturn.FileConnection, AnnualTaxReturn.EntityID)
            End Get
        End Property

        Public ReadOnly Property Name() As String Implements AnnualReturn.Name
            Get
                Return GarmeVel.modUtilities.MyName
            End Get
        End Property

        Public ReadOnly Property RelatedControl(ByVal AnnualTaxReturn As GarmeVel.AnnualTaxReturn) As System.Windows.Forms.Control Implements AnnualReturn.RelatedControl
            Get
                ' Every read builds a new navigation control around the annual return.
                Me.NavControl = New GarmeVel.NavigationControl(AnnualTaxReturn)
                Return Me.NavControl
            End Get
        End Property

        Public Sub ReloadSettings() Implements AnnualReturn.ReloadSettings
            GarmeVel.modUtilities.MyReloadSettings()
        End Sub

        Public ReadOnly Property ReturnGroup() As String Implements AnnualReturn.ReturnGroup
            Get
                Return GarmeVel.modUtilities.MyReturnGroup
            End Get
        End Property

        Public ReadOnly Property ReturnType() As AnnualType Implements AnnualReturn.ReturnType
            Get
                ' The value 0 is returned as the AnnualType, so every return reports the same
                ' type.
                Return 0
            End Get
        End Property

        Public ReadOnly Property Version() As String Implements AnnualReturn.Version
            Get
                Return GarmeVel.modUtilities.MyVersion
            End Get
        End Property

#End Region

    End Class

End Namespace
