''' <summary>
''' Shows an error to the user. The host creates one and hands it to every plugin.
''' </summary>
Public Class ErrorHandler
    Public Property Title As String = "Error"

    ''' <summary>
    ''' A message box with the error's message, those of its inner errors, and its origin.
    ''' </summary>
    Public Sub Show(ByVal ex As Exception)
        If ex Is Nothing Then Return
        Dim msg As String = ex.Message
        Dim inner As Exception = ex.InnerException
        While inner IsNot Nothing
            msg &= vbCrLf & inner.Message
            inner = inner.InnerException
        End While
        If ex.TargetSite IsNot Nothing Then msg &= vbCrLf & vbCrLf & ex.TargetSite.DeclaringType?.FullName & "." & ex.TargetSite.Name
        MessageBox.Show(msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class
