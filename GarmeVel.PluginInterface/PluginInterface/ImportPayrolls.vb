' Contract for a payroll-import plugin; its menu item is built per tax return file and results
' come back through OnImport.
Namespace PluginInterface
    Public Interface ImportPayrolls
        Property Host() As IPluginHost

        Sub Initialize()
        Sub Dispose()
        Sub ReloadSettings()

        ReadOnly Property Name() As String
        ReadOnly Property Version() As String
        ReadOnly Property MainMenu(ByVal PayrollTaxReturn As PayrollTaxReturn) As System.Windows.Forms.ToolStripItem

        Delegate Sub OnImportEventHandler(ByVal e As ImportPayrollsEventArgs)
        Event OnImport As OnImportEventHandler
    End Interface

    ''' <summary>
    ''' Carries the imported payroll detail rows alongside the base outcome flags.
    ''' </summary>
    Public Class ImportPayrollsEventArgs
        Inherits ImportEventArgs

        Public Property ImportData() As dsLayouts.PayrollDetailLayoutDataTable
    End Class
End Namespace
