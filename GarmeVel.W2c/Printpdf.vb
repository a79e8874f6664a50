' Opens print previews of the 499R-2c/W-2cPR report built from a dsClientData dataset. Four public
' methods follow the same steps with different report classes: Print uses CopyBC,
' PrintEmployerCopy CopyD, PrintSSaCopy Original and PrintHaciendaCopy CopyA. Each shows a
' two-step progress bar, binds the dataset, sets the IEL and Language parameters from the shared
' MyHostType that a plugin's Initialize sets, then opens a ReportPreview. Failures inside the Try
' close the bar and go to MyErrorHandler instead of reaching the caller.
Imports GarmeVel.DataAccessManager
Imports ETCrystalReport
Public Class Printpdf

    ''' <summary>
    ''' The class holds no state, so there is nothing to set up.
    ''' </summary>
    Public Sub New()

    End Sub
    Public Sub Print(ByVal dsDatatoPrint As dsClientData)

        Dim bar As New VALRENO.Utilities.ProgressBar("Creating F499R-2c/W-2cPR Document", 0, 100, 1)
        ' A maximum of 2 matches the two IncreaseProgress calls: one after the bar is shown and
        ' one just before the preview is built.
        bar.progressMax = 2
        ' The report is created before the Try, so an error in its constructor bypasses
        ' MyErrorHandler and no bar has been shown yet.
        Dim rpt As New rpt499R_2cW2cCopyBC
        Try
            bar.Show()
            bar.IncreaseProgress()

            rpt.SetDataSource(dsDatatoPrint)

            ' Only an IEL host gets a culture-dependent language; PARENT and ANNUAL both take the
            ' Else branch.
            If MyHostType = ReturnType.IEL Then
                Dim LanguageParameter As String = "ENG"
                rpt.SetParameterValue("IEL", True)
                ' The UI culture's language is compared, so "en" and a regional name such as
                ' "en-US" give ENG.
                LanguageParameter = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rpt.SetParameterValue("Language", LanguageParameter)
            Else
                rpt.SetParameterValue("IEL", False)
                rpt.SetParameterValue("Language", "ENG")
            End If

            bar.IncreaseProgress()
            Dim frmPreview As New VALRENO.Utilities.ReportPreview(rpt, "F499R-2c/W-2cPR")
            ' The bar closes before the preview appears; on failure the Catch closes it instead.
            bar.Close()
            frmPreview.Show()
        Catch ex As Exception
            bar.Close()
            ' The error is handled here and not rethrown, so the caller gets no signal that
            ' printing failed.
            MyErrorHandler(ex)
        End Try

    End Sub

    Public Sub PrintEmployerCopy(ByVal dsDatatoPrint As dsClientData)

        Dim bar As New VALRENO.Utilities.ProgressBar("Creating F 499R-2c/W-2cPR Document", 0, 100, 1)
        bar.progressMax = 2
        ' Employer copy uses the CopyD report layout.
        Dim rpt As New rpt499R_2cW2cCopyD
        Try
            bar.Show()
            bar.IncreaseProgress()

            rpt.SetDataSource(dsDatatoPrint)

            If MyHostType = ReturnType.IEL Then
                Dim LanguageParameter As String = "ENG"
                rpt.SetParameterValue("IEL", True)
                ' A UI culture of "es-PR" gives "es" and so SPA; any language other than English,
                ' not only Spanish, also gives SPA.
                LanguageParameter = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rpt.SetParameterValue("Language", LanguageParameter)
            Else
                rpt.SetParameterValue("IEL", False)
                rpt.SetParameterValue("Language", "ENG")
            End If

            bar.IncreaseProgress()
            Dim frmPreview As New VALRENO.Utilities.ReportPreview(rpt, "F4499R-2c/W-2cPR")
            bar.Close()
            frmPreview.Show()
        Catch ex As Exception
            bar.Close()
            MyErrorHandler(ex)
        End Try

    End Sub

    Public Sub PrintSSaCopy(ByVal dsDatatoPrint As dsClientData)

        Dim bar As New VALRENO.Utilities.ProgressBar("Creating F 499R-2c/W-2cPR Document", 0, 100, 1)
        bar.progressMax = 2
        ' The SSA copy uses the Original report layout.
        Dim rpt As New rpt499R_2cW2cOriginal
        Try
            bar.Show()
            bar.IncreaseProgress()

            rpt.SetDataSource(dsDatatoPrint)

            If MyHostType = ReturnType.IEL Then
                Dim LanguageParameter As String = "ENG"
                rpt.SetParameterValue("IEL", True)
                LanguageParameter = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rpt.SetParameterValue("Language", LanguageParameter)
            Else
                rpt.SetParameterValue("IEL", False)
                rpt.SetParameterValue("Language", "ENG")
            End If

            bar.IncreaseProgress()
            Dim frmPreview As New VALRENO.Utilities.ReportPreview(rpt, "F4499R-2c/W-2cPR")
            bar.Close()
            frmPreview.Show()
        Catch ex As Exception
            bar.Close()
            MyErrorHandler(ex)
        End Try

    End Sub

    Public Sub PrintHaciendaCopy(ByVal dsDatatoPrint As dsClientData)

        Dim bar As New VALRENO.Utilities.ProgressBar("Creating F 499R-2c/W-2cPR Document", 0, 100, 1)
        bar.progressMax = 2
        ' The Hacienda copy uses the CopyA report layout.
        Dim rpt As New rpt499R_2cW2cCopyA
        Try
            bar.Show()
            bar.IncreaseProgress()

            rpt.SetDataSource(dsDatatoPrint)

            If MyHostType = ReturnType.IEL Then
                Dim LanguageParameter As String = "ENG"
                rpt.SetParameterValue("IEL", True)
                LanguageParameter = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rpt.SetParameterValue("Language", LanguageParameter)
            Else
                rpt.SetParameterValue("IEL", False)
                rpt.SetParameterValue("Language", "ENG")
            End If

            bar.IncreaseProgress()
            Dim frmPreview As New VALRENO.Utilities.ReportPreview(rpt, "F499R-2c/W-2cPR")
            bar.Close()
            frmPreview.Show()
        Catch ex As Exception
            bar.Close()
            MyErrorHandler(ex)
        End Try

    End Sub
End Class
