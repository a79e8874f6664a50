' Contract for a plugin that receives its host, can be initialized, reloaded and disposed, and
' builds a menu item for a given tax return file.
Namespace PluginInterface
    Public Interface CustomModule
        Property Host() As IPluginHost

        Sub Initialize()
        Sub Dispose()
        Sub ReloadSettings()

        ReadOnly Property Name() As String
        ReadOnly Property Version() As String
        ReadOnly Property MainMenu(ByVal PayrollTaxReturn As PayrollTaxReturn) As System.Windows.Forms.ToolStripItem

    End Interface
End Namespace
