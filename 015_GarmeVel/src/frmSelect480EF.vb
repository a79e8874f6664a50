''' <summary>
''' The 480 electronic-filing screen that btnEF480 opens in place of the hidden main menu
''' (F4806BEFTotal / F4806CEFTotal are its inputs). Closing it gives the menu back.
''' </summary>
Public Class frmSelect480EF
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = GetTextLanguage("480 Electronic Filing", "Radicación Electrónica 480")
        Me.ClientSize = New Size(640, 420)
    End Sub

    Private Sub frmSelect480EF_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMainMenu.SetAmounts()
        frmMainMenu.Visible = True
    End Sub

End Class
