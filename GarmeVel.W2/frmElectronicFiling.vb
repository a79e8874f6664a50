''' <summary>
''' Chooses the destination of the electronic file written to disk: W2Report_SSA.txt (W-2c plugin:
''' W2cReport_SSA.txt) for the Social Security Administration or W2Report.txt (W2cReport.txt) for the
''' Department of the Treasury. The W-2c plugin compiles this same file.
''' </summary>
Public Class frmElectronicFiling
    Private TaxReturn As Object

    Public Sub New(ByVal theTaxReturn As Object)
        InitializeComponent()
        TaxReturn = theTaxReturn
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
