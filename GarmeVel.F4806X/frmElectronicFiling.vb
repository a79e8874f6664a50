''' <summary>
''' Form that wires Button2's Click event to a handler containing no statements.
''' </summary>
Public Class frmElectronicFiling
     Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub
End Class
