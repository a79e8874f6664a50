Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  The plugin's lists (GarmeVel.Resources): municipalities and industrial codes, as XML.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("GarmeVel.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property MunicipalCodes() As String
            Get
                Return ResourceManager.GetString("MunicipalCodes")
            End Get
        End Property

        Friend ReadOnly Property IndustrialCodes() As String
            Get
                Return ResourceManager.GetString("IndustrialCodes")
            End Get
        End Property
    End Module

    '''<summary>
    '''  The texts the printed forms carry (GarmeVel.ReportsAndMessages).
    '''</summary>
    Friend Class ReportsAndMessages

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("GarmeVel.ReportsAndMessages", GetType(ReportsAndMessages).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared ReadOnly Property ReportWatermarkNoEF() As String
            Get
                Return ResourceManager.GetString("ReportWatermarkNoEF")
            End Get
        End Property

        Friend Shared ReadOnly Property ReportEFiledSigned() As String
            Get
                Return ResourceManager.GetString("ReportEFiledSigned")
            End Get
        End Property
    End Class
End Namespace
