' Contract for an employee-import plugin; unlike CustomModule its menu item takes no file, and
' results are reported by raising OnImport.
Namespace PluginInterface
    Public Interface ImportEmployees
        Property Host() As IPluginHost

        Sub Initialize()
        Sub Dispose()
        Sub ReloadSettings()

        ReadOnly Property Name() As String
        ReadOnly Property Version() As String
        ReadOnly Property MainMenu() As System.Windows.Forms.ToolStripItem

        Delegate Sub OnImportEventHandler(ByVal e As ImportEmployeesEventArgs)
        Event OnImport As OnImportEventHandler
    End Interface

    ''' <summary>
    ''' Adds the imported employee rows to the shared outcome flags and exception.
    ''' </summary>
    Public Class ImportEmployeesEventArgs
        Inherits ImportEventArgs

        Public Property ImportData() As dsLayouts.EmployeeInformationLayoutDataTable
    End Class
End Namespace
