' Hosts the user's data-path and proxy settings. Load copies the saved ProxyManager settings into
' the form, and any edit to a proxy box enables the save button. Saving runs ValidateInfo, which
' checks all four fields, shows each message through the error provider, and writes the settings
' only when none fail. Unchecking ProxyActive disables the boxes, reverts each box's last edit,
' clears the error marks and saves at once without validation.
Imports VALRENO.Utilities
Imports GarmeVel.ValidateInfo

Public Class ctrlUtilities

    Private DS As DataSet

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim strPath As String
        strPath = OpenFolderDialog()
        ' Only a non-empty path is applied: it updates the text box and the shared
        ' AppInfo.DataPath, which later ProxyManager instances are built from.
        If strPath.Length > 0 Then
            txtDefaultDatapath.Text() = strPath
            AppInfo.DataPath = strPath
            WriteDLLInfo()
        End If
    End Sub

    Private Sub ProxyActive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProxyActive.CheckedChanged
        If ProxyActive.Checked = False Then
            ProxyPort.Enabled = False
            ProxyPass.Enabled = False
            ProxyServer.Enabled = False
            ProxyUser.Enabled = False
            btnSaveProxy.Enabled = False

            'Clear TextBox "undo stack" for next activation
            ProxyPort.Undo()
            ProxyPass.Undo()
            ProxyServer.Undo()
            ProxyUser.Undo()
            ProxyPort.ClearUndo()
            ProxyPass.ClearUndo()
            ProxyServer.ClearUndo()
            ProxyUser.ClearUndo()

            'Clear ErrorProviders
            VALRENOError.SetError(ProxyServer, "")
            VALRENOError.SetError(ProxyPort, "")
            VALRENOError.SetError(ProxyPass, "")
            VALRENOError.SetError(ProxyUser, "")

            'Validate as Text changed fires before the checkbox
            SaveChanges()
        Else
            ProxyPort.Enabled = True
            ProxyPass.Enabled = True
            ProxyServer.Enabled = True
            ProxyUser.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Loads the current settings into Info first, overwrites the five values shown on the form,
    ''' saves them and disables the save button until the next edit.
    ''' </summary>
    Private Sub SaveChanges()

        Dim proxySettings As New ProxyManager(AppInfo.DataPath)

        proxySettings.LoadSettings()

        proxySettings.Info.UseProxySettings = ProxyActive.Checked
        proxySettings.Info.Address = ProxyServer.Text()
        proxySettings.Info.Port = ProxyPort.Text()
        proxySettings.Info.UserName = ProxyUser.Text()
        proxySettings.Info.Password.StringValue = ProxyPass.Text()

        proxySettings.SaveSettings()
        btnSaveProxy.Enabled = False
    End Sub

    ''' <summary>
    ''' Every validator runs even after an earlier one fails, so each field gets its own message.
    ''' intErrorCode counts the failures. For example, a bad port and a bad user give 2, and nothing
    ''' is saved.
    ''' </summary>
    Public Sub ValidateInfo()

        Dim VR As New ValidateInfo.ProxySettings
        Dim msg As String
        Dim testR As Boolean
        Dim intErrorCode As Integer
        msg = Nothing

        testR = VR.ValidProxyServer(ProxyServer.Text, msg)
        If testR = False Then
            intErrorCode += 1
        End If
        VALRENOError.SetError(ProxyServer, msg)

        ' The message is reset before each check so one field's text is not shown on the next
        ' field.
        msg = ""
        testR = VR.ValidProxyPort(ProxyPort.Text, msg)
        If testR = False Then
            intErrorCode += 1
        End If
        VALRENOError.SetError(ProxyPort, msg)

        msg = ""
        testR = VR.ValidProxyUser(ProxyUser.Text, msg)
        If testR = False Then
            intErrorCode += 1
        End If
        VALRENOError.SetError(ProxyUser, msg)

        msg = ""
        testR = VR.ValidProxyPass(ProxyPass.Text, msg)
        If testR = False Then
            intErrorCode += 1
        End If
        VALRENOError.SetError(ProxyPass, msg)
        msg = ""

        If intErrorCode = 0 Then
            SaveChanges()
        End If
    End Sub

    Private Sub btnSaveProxy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveProxy.Click
        ValidateInfo()
    End Sub

    Private Sub ctrlUtilities_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Tooltips
        VALRENOToolTip.SetToolTip(ProxyServer, GetTextLanguage("Example: http://10.1.1.111", "Ejemplo: http://10.1.1.111"))

        ' Setting the Text properties below raises TextChanged, which enables the save button.
        ' That is why it is disabled again at the end.
        txtDefaultDatapath.Text() = AppInfo.DataPath

        Dim ProxyMan As New ProxyManager(AppInfo.DataPath)

        ProxyMan.LoadSettings()
        ProxyServer.Text() = ProxyMan.Info.Address
        ProxyPort.Text() = ProxyMan.Info.Port
        ProxyUser.Text() = ProxyMan.Info.UserName
        ProxyPass.Text() = ProxyMan.Info.Password.StringValue
        ' The enabled state is set explicitly in both branches because CheckedChanged fires only
        ' when the loaded value differs from the current one.
        ProxyActive.Checked = ProxyMan.Info.UseProxySettings
        If ProxyActive.Checked = False Then
            ProxyPort.Enabled = False
            ProxyPass.Enabled = False
            ProxyServer.Enabled = False
            ProxyUser.Enabled = False
        Else
            ProxyPort.Enabled = True
            ProxyPass.Enabled = True
            ProxyServer.Enabled = True
            ProxyUser.Enabled = True
        End If
        btnSaveProxy.Enabled = False

    End Sub

    ''' <summary>
    ''' One handler serves all four proxy boxes, so any typing in them enables the save button.
    ''' </summary>
    Private Sub ProxyServer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProxyServer.TextChanged, ProxyPort.TextChanged, ProxyUser.TextChanged, ProxyPass.TextChanged
        btnSaveProxy.Enabled = True
    End Sub
End Class
