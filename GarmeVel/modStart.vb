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
        ' An error no handler caught: .NET offers to continue, Mono ends the program; the error handler shows it and the program goes on.
        AddHandler Application.ThreadException, Sub(sender, e) MyErrorHandler.Show(e.Exception)
        PS = New PluginServices
        PS.FindPlugins(GetApplicationPath())
        frmMain = My.Forms.Main
        Application.Run(frmMain)
    End Sub

End Module
