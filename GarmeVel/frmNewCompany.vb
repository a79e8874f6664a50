''' <summary>
''' The company wizard of a Create: ctrlBasicInfoNew edits the company the login returned, then
''' ctrlBasicInfoConfirm shows it for confirmation and the form type. OK means confirmed.
''' </summary>
Public Class frmNewCompany
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The same table object belongs to the caller and is handed to both step controls. Edits made
    ''' in the first step are therefore what the confirm step shows and what the caller reads after
    ''' OK.
    ''' </summary>
    Private theBasicInfo As dsEntityInfo.tblBasicInfoDataTable
    Private theNew As ctrlBasicInfoNew
    ''' <summary>
    ''' Nothing while the first step is on screen; btnNext_Click uses that as its step marker.
    ''' </summary>
    Private theConfirm As ctrlBasicInfoConfirm
    Private PanelStep As New Panel
    Private WithEvents btnBack As New Button
    Private WithEvents btnNext As New Button
    Private WithEvents btnCancel As New Button

    Public Sub New(ByVal BasicInfo As dsEntityInfo.tblBasicInfoDataTable)
        theBasicInfo = BasicInfo
        PanelStep.Location = New Point(0, 0)
        PanelStep.Size = New Size(800, 560)
        PanelStep.AutoScroll = True
        btnBack.Text = GetTextLanguage("< Back", "< Atrás")
        btnBack.Location = New Point(530, 572)
        btnBack.Enabled = False
        btnNext.Text = GetTextLanguage("Next >", "Próximo >")
        btnNext.Location = New Point(615, 572)
        btnCancel.Text = GetTextLanguage("Cancel", "Cancelar")
        btnCancel.Location = New Point(705, 572)
        ' With the form shown modally, this button closes it with Cancel without any handler, and
        ' CancelButton ties the Esc key to it.
        btnCancel.DialogResult = DialogResult.Cancel
        Me.Controls.AddRange(New Control() {PanelStep, btnBack, btnNext, btnCancel})
        Me.CancelButton = btnCancel
        Me.ClientSize = New Size(800, 608)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = GetTextLanguage("New company", "Compañía nueva")
        theNew = New ctrlBasicInfoNew(theBasicInfo)
        PanelStep.Controls.Add(theNew)
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If theConfirm Is Nothing Then
            If theNew.ValidInformation() = False Then Exit Sub
            ' Built anew on each advance, so it shows the table as the first step left it.
            theConfirm = New ctrlBasicInfoConfirm(theBasicInfo)
            PanelStep.Controls.Clear()
            PanelStep.Controls.Add(theConfirm)
            btnBack.Enabled = True
            btnNext.Text = GetTextLanguage("Finish", "Terminar")
        ElseIf theConfirm.ValidateInformation() Then
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' The confirm control is disposed while theNew is kept, so going back shows the first step
        ' with its entries intact.
        theConfirm.Dispose()
        theConfirm = Nothing
        PanelStep.Controls.Clear()
        PanelStep.Controls.Add(theNew)
        btnBack.Enabled = False
        btnNext.Text = GetTextLanguage("Next >", "Próximo >")
    End Sub

End Class
