''' <summary>
''' Shown after the login of the government-agency EIN: the name the web service gave for the agency,
''' to be accepted (OK) or refused (Cancel).
''' </summary>
Public Class dlgAgencyName
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' completeName is shown read-only, so the dialog only asks for a yes or no, which ShowDialog
    ''' returns as OK or Cancel.
    ''' </summary>
    Public Sub New(ByVal completeName As String)
        Dim lblQuestion As New Label
        Dim txtName As New TextBox
        Dim btnOK As New Button
        Dim btnCancel As New Button
        lblQuestion.Text = GetTextLanguage("Is this the name of your agency?", "¿Es este el nombre de su agencia?")
        lblQuestion.Location = New Point(12, 12)
        lblQuestion.AutoSize = True
        txtName.Text = completeName
        txtName.ReadOnly = True
        txtName.Location = New Point(12, 40)
        txtName.Width = 380
        btnOK.Text = GetTextLanguage("OK", "Aceptar")
        ' A button's DialogResult closes the form with that result when clicked, so no click
        ' handlers are needed.
        btnOK.DialogResult = DialogResult.OK
        btnOK.Location = New Point(236, 76)
        btnCancel.Text = GetTextLanguage("Cancel", "Cancelar")
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.Location = New Point(317, 76)
        Me.Controls.AddRange(New Control() {lblQuestion, txtName, btnOK, btnCancel})
        ' Enter answers OK and Escape answers Cancel.
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.ClientSize = New Size(404, 112)
        ' The fixed border keeps the hard-coded locations inside the 404 by 112 client area.
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = GetTextLanguage("Agency", "Agencia")
    End Sub

End Class
