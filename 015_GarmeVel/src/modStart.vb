Imports VALRENO.Utilities
Imports GarmeVel.Host

''' <summary>
''' The program's entry: reads the user settings file (UserInfo.dll), creates the error handler and
''' the plugin services, loads the plugins that lie next to the program, and runs Main.
''' </summary>
Module modStart

    Public Sub Main()
        Application.EnableVisualStyles()
        GetDLLInfo()
        MyErrorHandler = New ErrorHandler
        PS = New PluginServices
        PS.FindPlugins(GetApplicationPath())
        frmMain = My.Forms.Main
        Application.Run(frmMain)
    End Sub

End Module
