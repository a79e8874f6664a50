''' <summary>
''' The Language tab of the start screen. Apply stores the chosen language in AppInfo and
''' UserInfo.dll and raises OnChangeLanguage, so the start screen reopens in that language.
''' </summary>
Public Class ctrlLanguage
    Inherits System.Windows.Forms.UserControl

    Public Event OnChangeLanguage()

    Private WithEvents rbEnglish As New RadioButton
    Private WithEvents rbSpanish As New RadioButton
    Private WithEvents btnApply As New Button

    Public Sub New()
        rbEnglish.Text = "English"
        rbEnglish.Location = New Point(24, 24)
        rbEnglish.AutoSize = True
        rbSpanish.Text = "Español"
        rbSpanish.Location = New Point(24, 52)
        rbSpanish.AutoSize = True
        btnApply.Text = GetTextLanguage("Apply", "Aplicar")
        btnApply.Location = New Point(24, 88)
        rbEnglish.Checked = (AppInfo.Language = EngLang)
        rbSpanish.Checked = Not rbEnglish.Checked
        Me.Controls.AddRange(New Control() {rbEnglish, rbSpanish, btnApply})
        Me.Dock = DockStyle.Fill
        Me.BackColor = Color.White
    End Sub

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Dim strLanguage As String = IIf(rbEnglish.Checked, EngLang, SpaLang)
        If strLanguage = AppInfo.Language Then Exit Sub
        AppInfo.Language = strLanguage
        WriteDLLInfo()
        RaiseEvent OnChangeLanguage()
    End Sub

End Class
