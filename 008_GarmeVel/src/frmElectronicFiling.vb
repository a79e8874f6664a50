''' <summary>
''' Chooses the destination of the electronic file written to disk: W2cReport_SSA.txt for the
''' Social Security Administration or W2cReport.txt for the Department of the Treasury.
''' </summary>
Public Class frmElectronicFiling
    Inherits System.Windows.Forms.Form

    Private TaxReturn As Object
    Friend WithEvents btnSSA As New Button With {.Text = "Social Security Administration (W2cReport_SSA.txt)", .Location = New Point(12, 12), .Size = New Size(320, 30)}
    Friend WithEvents btnHacienda As New Button With {.Text = "Department of the Treasury (W2cReport.txt)", .Location = New Point(12, 48), .Size = New Size(320, 30)}
    Friend WithEvents btnClose As New Button With {.Text = "Close", .Location = New Point(12, 84), .Size = New Size(320, 30)}

    Public Sub New(ByVal theTaxReturn As Object)
        TaxReturn = theTaxReturn
        Me.Text = "Electronic Filing 499R-2c/W-2c"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(344, 126)
        Me.Controls.AddRange(New Control() {btnSSA, btnHacienda, btnClose})
        Me.CancelButton = btnClose
    End Sub

    Private Sub btnSSA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSSA.Click
        CreateFile(ElectronicFiling.W2EFileDestination.SocialSecurityAdministration)
    End Sub

    Private Sub btnHacienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHacienda.Click
        CreateFile(ElectronicFiling.W2EFileDestination.DeptOfTheTreasury)
    End Sub

    Private Sub CreateFile(ByVal Destination As ElectronicFiling.W2EFileDestination)
        Dim EFile As New ElectronicFiling(TaxReturn)
        Dim Created As Boolean
        If Destination = ElectronicFiling.W2EFileDestination.SocialSecurityAdministration Then
            Created = EFile.CreateSSADisk()
        Else
            Created = EFile.CreateHACDisk()
        End If
        If Created Then Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
