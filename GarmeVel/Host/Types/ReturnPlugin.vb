' Wraps one loaded IIELReturn plugin so a slot can exist before any plugin is found; IsAvailable
' is True only while Instance holds an object.
Imports GarmeVel.PluginInterface3

Namespace Host.Types
Public Class ReturnPlugin
    Private _Instance As IIELReturn = Nothing

    Public ReadOnly Property IsAvailable As Boolean
        Get
            Return Not _Instance Is Nothing
        End Get
    End Property

    Public Property Instance As IIELReturn
        Get
            Return _Instance
        End Get

        Set(value As IIELReturn)
            _Instance = value
        End Set
    End Property
End Class
End Namespace
