' Builds Crystal Reports documents for the F480.6X forms and opens them in a preview window,
' showing a progress bar while the report is set up. The three entry points differ only in the
' report family they pick. Print chooses by the DuplexPrintingINFO setting, PrintHaciendaCopy
' always uses the Orig reports, and PrintPayersCopy always uses the Dup reports. All three map
' rptType to form A, B, C or D the same way. Each binds the dataset, sets the IEL and Language
' parameters according to the shared host type, then shows the preview; errors inside the Try
' close the bar and go to ErrorHandler.
Imports System
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports GarmeVel.BaseForm
Imports ETProIELLib

Public Class Printpdf

    Public Sub Print(ByVal dsDatatoPrint As dsClientData, ByVal rptType As String)

        Dim myProgressBar As VALRENO.Utilities.ProgressBar = New VALRENO.Utilities.ProgressBar("Creating F480.6X Document", 0, 100, 1)

        ' The two IncreaseProgress calls below are the only steps, matching a maximum of 2.
        myProgressBar.progressMax = 2

        'DEPENDSI JEDIG UE SA ZAVISI CHEK BOX
        ' CR09 added A and C forms by changing B to D on last set up letter
        Dim rptFile As CrystalDecisions.CrystalReports.Engine.ReportClass = Nothing
        ' Only "Single", "Duplex" and "DuplexLegal" pick a report. Any other value leaves rptFile
        ' as Nothing, so SetDataSource throws inside the Try and the error goes to ErrorHandler
        ' once the bar is closed.
        Select Case My.Settings.DuplexPrintingINFO
            Case "Single"
                ' rptType "2" or "2c" selects form A, "3"/"3c" B, and "5"/"5c" C; anything else,
                ' for example "4", falls through to D.
                Select Case rptType
                    Case "2", "2c"
                        rptFile = New rpt4806A
                    Case "3", "3c"
                        rptFile = New rpt4806B
                    Case "5", "5c"
                        rptFile = New rpt4806C
                    Case Else
                        rptFile = New rpt4806D
                End Select
            Case "Duplex"
                Select Case rptType
                    Case "2", "2c"
                        rptFile = New rpt4806A_BUN
                    Case "3", "3c"
                        rptFile = New rpt4806B_BUN
                    Case "5", "5c"
                        rptFile = New rpt4806C_BUN
                    Case Else
                        rptFile = New rpt4806D_BUN
                End Select
            Case "DuplexLegal"
                Select Case rptType
                    Case "2", "2c"
                        rptFile = New rpt4806A_BUNLegal
                    Case "3", "3c"
                        rptFile = New rpt4806B_BUNLegal
                    Case "5", "5c"
                        rptFile = New rpt4806C_BUNLegal
                    Case Else
                        rptFile = New rpt4806D_BUNLegal
                End Select

        End Select

        Try
            myProgressBar.Show()
            myProgressBar.IncreaseProgress()
            ' The data set is bound before any parameters are set.
            rptFile.SetDataSource(dsDatatoPrint)
            '**** Start Preview
            'Pass parameter values to Crystal Report
            '*** CR11 If IEL enclosure based on selection else leave hard coded false
            If MyHostType = ReturnType.IEL Then
                Dim language As String = "ENG"
                rptFile.SetParameterValue("IEL", True)
                ' An English UI culture, "en" or a regional one such as "en-US", gives ENG; all
                ' other cultures give SPA.
                language = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rptFile.SetParameterValue("Language", language)
            Else
                ' Outside IEL, parameters are set only for the Single layout; the Duplex and
                ' DuplexLegal reports get no IEL or Language values from this code.
                Select Case My.Settings.DuplexPrintingINFO
                    Case "Single"
                        rptFile.SetParameterValue("IEL", False)
                        rptFile.SetParameterValue("Language", "ENG")
                End Select
            End If
            myProgressBar.IncreaseProgress()

            ' The bar is closed before the preview is shown, and also in the Catch, so it is
            ' closed on both paths.
            Dim rptprev As VALRENO.Utilities.ReportPreview = New VALRENO.Utilities.ReportPreview(rptFile, "F480.6X")

            myProgressBar.Close()
            rptprev.Show()


        Catch ex As Exception
            ' Report construction happens before the Try, so an exception thrown by a report
            ' constructor is not caught here.
            myProgressBar.Close()
            ErrorHandler(ex)
        End Try
    End Sub

    Public Sub PrintHaciendaCopy(ByVal dsDatatoPrint As dsClientData, ByVal rptType As String)
        Dim myProgressBar As VALRENO.Utilities.ProgressBar = New VALRENO.Utilities.ProgressBar("Creating F480.6X Document", 0, 100, 1)

        myProgressBar.progressMax = 2

        'DEPENDSI JEDIG UE SA ZAVISI CHEK BOX
        Dim rptFile As CrystalDecisions.CrystalReports.Engine.ReportClass


        ' Ignores DuplexPrintingINFO; the Case Else means rptFile is always assigned.
        Select Case rptType
            Case "2", "2c"
                rptFile = New rpt4806AOrig
            Case "3", "3c"
                rptFile = New rpt4806BOrig
            Case "5", "5c"
                rptFile = New rpt4806COrig
            Case Else
                rptFile = New rpt4806DOrig

        End Select

        Try
            myProgressBar.Show()
            myProgressBar.IncreaseProgress()
            rptFile.SetDataSource(dsDatatoPrint)
            '**** Start Preview
            'Pass parameter values to Crystal Report
            If MyHostType = ReturnType.IEL Then
                Dim language As String = "ENG"
                rptFile.SetParameterValue("IEL", True)
                ' Same culture rule as Print: a UI culture of es-ES gives "es" and so SPA, while
                ' en-GB gives ENG.
                language = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rptFile.SetParameterValue("Language", language)
            Else
                ' Unlike Print, the non-IEL branch sets IEL=False and ENG whatever the duplex
                ' setting is.
                rptFile.SetParameterValue("IEL", False)
                rptFile.SetParameterValue("Language", "ENG")
            End If
            myProgressBar.IncreaseProgress()

            Dim rptprev As VALRENO.Utilities.ReportPreview = New VALRENO.Utilities.ReportPreview(rptFile, "F480.6X")

            myProgressBar.Close()
            rptprev.Show()

        Catch ex As Exception
            myProgressBar.Close()
            ErrorHandler(ex)
        End Try
    End Sub

    Public Sub PrintPayersCopy(ByVal dsDatatoPrint As dsClientData, ByVal rptType As String)
        Dim myProgressBar As VALRENO.Utilities.ProgressBar = New VALRENO.Utilities.ProgressBar("Creating F480.6X Document", 0, 100, 1)

        myProgressBar.progressMax = 2

        'DEPENDSI JEDIG UE SA ZAVISI CHEK BOX
        Dim rptFile As CrystalDecisions.CrystalReports.Engine.ReportClass


        ' Same rptType mapping as the other routines, using the Dup reports for the payer's copy.
        Select Case rptType
            Case "2", "2c"
                rptFile = New rpt4806ADup
            Case "3", "3c"
                rptFile = New rpt4806BDup
            Case "5", "5c"
                rptFile = New rpt4806CDup
            Case Else
                rptFile = New rpt4806DDup
        End Select

        Try
            myProgressBar.Show()
            myProgressBar.IncreaseProgress()
            rptFile.SetDataSource(dsDatatoPrint)
            '**** Start Preview
            'Pass parameter values to Crystal Report
            If MyHostType = ReturnType.IEL Then
                Dim language As String = "ENG"
                rptFile.SetParameterValue("IEL", True)
                language = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rptFile.SetParameterValue("Language", language)
            Else
                ' Every non-IEL host gets IEL=False and English.
                rptFile.SetParameterValue("IEL", False)
                rptFile.SetParameterValue("Language", "ENG")
            End If
            myProgressBar.IncreaseProgress()

            Dim rptprev As VALRENO.Utilities.ReportPreview = New VALRENO.Utilities.ReportPreview(rptFile, "F480.6X")

            myProgressBar.Close()
            rptprev.Show()

        Catch ex As Exception
            myProgressBar.Close()
            ErrorHandler(ex)
        End Try
    End Sub

End Class
