' Base event data for the import events, reporting outcome flags and any caught exception.
Namespace PluginInterface
    Public Class ImportEventArgs
        Inherits System.EventArgs

        Property Imported() As Boolean 'System.Boolean
        Property HasErrors() As Boolean 'System.Boolean
        Property ReturnedException() As Exception

    End Class
End Namespace
