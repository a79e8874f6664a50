''' <summary>
''' The 480 electronic-filing screen that btnEF480 opens in place of the hidden main menu
''' (F4806BEFTotal / F4806CEFTotal are its inputs). The 480.6A-D text comes from the F4806X plugin,
''' the 480.7C and 480.7D text from theirs (in the F4806Dtxt slot); each brings its 480.5 summary.
''' The plugins mark their forms filed as they build the text, so the folder is picked first.
''' Closing it gives the menu back.
''' </summary>
Public Class frmSelect480EF

    Private Sub frmSelect480EF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If AppInfo.Language = EngLang Then
            Me.Text = "480 Electronic Filing"
            grpForms.Text = "Forms"
            lblNote.Text = "The 480.5 summary of each form goes in F4805Y" & PayYear.Substring(2, 2) & ".txt."
            btnCreate.Text = "Create files"
            btnClose.Text = "Close"
        End If
        ' The filed counts the menu showed when the screen was opened.
        chk4806B.Text &= String.Format(GetTextLanguage(" ({0} filed)", " ({0} radicadas)"), F4806BEFTotal)
        chk4806C.Text &= String.Format(GetTextLanguage(" ({0} filed)", " ({0} radicadas)"), F4806CEFTotal)
        ' Only the forms whose plugin is loaded can be picked.
        chk4806A.Enabled = PS.F4806X.IsAvailable
        chk4806B.Enabled = PS.F4806X.IsAvailable
        chk4806C.Enabled = PS.F4806X.IsAvailable
        chk4806D.Enabled = PS.F4806X.IsAvailable
        chk4807C.Enabled = PS.F4807C.IsAvailable
        chk4807D.Enabled = PS.F4807D.IsAvailable
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        If CreateFiles(modUtilities.OpenFolderDialog()) Then
            MsgBox(GetTextLanguage("Electronic file creation was successful.", "La creación del archivo electrónico fue completada."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
        Else
            MsgBox(GetTextLanguage("Electronic file preparation was cancelled.", "La preparación del archivo electrónico ha sido cancelada."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the text of the checked forms into strPath (empty: the folder dialog was cancelled).
    ''' Returns False when nothing is checked, on a cancel, without control numbers, a No at the overwrite
    ''' prompt or a plugin's False; files of a plugin that already answered stay written.
    ''' </summary>
    Friend Function CreateFiles(ByVal strPath As String) As Boolean
        Dim F4806A As Boolean = chk4806A.Checked, F4806B As Boolean = chk4806B.Checked
        Dim F4806C As Boolean = chk4806C.Checked, F4806D As Boolean = chk4806D.Checked
        Dim strYear As String = PayYear.Substring(2, 2)
        Dim strNames() As String = {"F4806AY", "F4806BY", "F4806CY", "F4806DY", "F4807CY", "F4807DY", "F4805Y"}

        If Not (F4806A Or F4806B Or F4806C Or F4806D Or chk4807C.Checked Or chk4807D.Checked) Then
            MsgBox(GetTextLanguage("Please select at least one return to create file.", "Debe seleccionar al menos una forma para crear el archivo."), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
            Return False
        End If
        If strPath.Length = 0 Then Return False
        ' As before the W-2 filings: a file with no 480 control numbers yet gets them from the service.
        If Not modRemoteData.ValidateControlNumbers Then Return False

        For i As Integer = 0 To strNames.Length - 1
            strNames(i) = IO.Path.Combine(strPath, strNames(i) & strYear & ".txt")
        Next
        If strNames.Any(Function(f) IO.File.Exists(f)) Then
            If MsgBox(GetTextLanguage(PayYear & " W-2 and Informative Returns Program has detected files on " & strPath & ". If you proceed all Files on " & strPath & " will be DELETED do you want to continue", "Programa W-2 e Informativas " & PayYear & " a detectados archivos en " & strPath & " si continua, estos archivos serán borrados. ¿Desea continuar?"), MsgBoxStyle.YesNo + MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.No Then
                Return False
            End If
            For Each f As String In strNames
                IO.File.Delete(f)
            Next
        End If

        Dim sb4805 As New System.Text.StringBuilder
        Dim strText(5) As String
        Dim str4805 As String
        Try
            If F4806A Or F4806B Or F4806C Or F4806D Then
                str4805 = Nothing
                If Not PS.F4806X.Instance.GetElectronicFileData4806X(New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806A), F4806A, F4806B, F4806C, F4806D, strText(0), strText(1), strText(2), strText(3), str4805) Then Return False
                WriteFiles(strNames, strText, sb4805, str4805)
            End If
            If chk4807C.Checked Then
                str4805 = Nothing
                If Not PS.F4807C.Instance.GetElectronicFileData4806X(New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4807C), False, False, False, False, Nothing, Nothing, Nothing, strText(4), str4805) Then Return False
                WriteFiles(strNames, strText, sb4805, str4805)
            End If
            If chk4807D.Checked Then
                str4805 = Nothing
                If Not PS.F4807D.Instance.GetElectronicFileData4806X(New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4807D), False, False, False, False, Nothing, Nothing, Nothing, strText(5), str4805) Then Return False
                WriteFiles(strNames, strText, sb4805, str4805)
            End If
        Catch ex As Exception
            MyErrorHandler.Show(ex)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>Writes each text received so far, and the 480.5 summaries gathered so far into one file.</summary>
    Private Sub WriteFiles(ByVal strNames() As String, ByVal strText() As String, ByVal sb4805 As System.Text.StringBuilder, ByVal str4805 As String)
        For i As Integer = 0 To strText.Length - 1
            If strText(i) IsNot Nothing Then IO.File.WriteAllText(strNames(i), strText(i))
        Next
        If sb4805.Length > 0 AndAlso Not sb4805.ToString.EndsWith(vbCrLf) AndAlso Not sb4805.ToString.EndsWith(vbLf) Then sb4805.AppendLine()
        sb4805.Append(str4805)
        IO.File.WriteAllText(strNames(6), sb4805.ToString)
    End Sub

    Private Sub frmSelect480EF_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMainMenu.SetAmounts()
        frmMainMenu.Visible = True
    End Sub

End Class
