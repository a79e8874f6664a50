Namespace My
    Partial Friend NotInheritable Class MySettings
        ''' <summary>
        ''' An empty SettingsFolderPath (the default) means the user's application data folder.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            If String.IsNullOrEmpty(SettingsFolderPath) Then
                SettingsFolderPath = Global.System.IO.Path.Combine(Global.System.Environment.GetFolderPath(Global.System.Environment.SpecialFolder.ApplicationData), "VelroTia")
            End If
        End Sub
    End Class
End Namespace
