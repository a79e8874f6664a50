' Shows F480.7C report previews. Each of the three public methods loads the same client dataset
' into a different report class (the standard report, Dup or Orig), sets the Amended, IEL and
' Language parameters, and opens a ReportPreview titled F480.7C. The IEL and Language values
' depend on modUtilities.MyHostType, which the plug-ins' Initialize methods set. The progress bar
' is closed before the preview opens and also on any error, which goes to MyErrorHandler and is
' not rethrown.
Imports VALRENO.Utilities
Public Class Printpdf

    Public Sub Print(ByVal dsDatatoPrint As dsClientData, ByVal Amended As Boolean)
        'Declare progress bar
        Dim cProgressBar As New ProgressBar("Creating F480.7C Document", 0, 100, 1)
        ' Set to two to match the two IncreaseProgress calls below, one after showing the bar and
        ' one after the parameters are set.
        cProgressBar.progressMax = 2

        Dim objRpt As New rpt4807C

        Try
            cProgressBar.Show()
            cProgressBar.IncreaseProgress()

            objRpt.SetDataSource(dsDatatoPrint)
            ' Both branches set the same parameter, so Amended always ends up equal to the
            ' argument.
            If Amended Then
                objRpt.SetParameterValue("Amended", True)
            Else
                objRpt.SetParameterValue("Amended", False)
            End If
            ' Only an IEL host gets a culture-dependent language. For the PARENT and ANNUAL host
            ' types, IEL is off and the language is always ENG.
            If modUtilities.MyHostType = ReturnType.IEL Then
                Dim Language As String = "ENG"
                objRpt.SetParameterValue("IEL", True)
                ' The culture's language is compared, so "en" and a specific name such as "en-US"
                ' yield ENG.
                Language = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                ' For example, a UI culture of es-PR has the two-letter name es, so SPA is sent.
                objRpt.SetParameterValue("Language", Language)
            Else
                objRpt.SetParameterValue("IEL", False)
                objRpt.SetParameterValue("Language", "ENG")
            End If
            cProgressBar.IncreaseProgress()


            Dim objPreview As New ReportPreview(objRpt, "F480.7C")
            ' The bar is closed once the report is ready, before the preview is displayed.
            cProgressBar.Close()
            objPreview.Show()

        Catch ex As Exception
            cProgressBar.Close()
            ' The exception is handled here and not rethrown, so a caller cannot tell from this
            ' Sub whether the preview opened.
            modUtilities.MyErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same steps as Print, but fills the rpt4807CDup report.
    ''' </summary>
    Public Sub PrintDup(ByVal dsDatatoPrint As dsClientData, ByVal Amended As Boolean)
        'Declare progress bar
        Dim cProgressBar As New ProgressBar("Creating F480.7C Document", 0, 100, 1)
        cProgressBar.progressMax = 2

        Dim objRpt As New rpt4807CDup

        Try
            cProgressBar.Show()
            cProgressBar.IncreaseProgress()

            objRpt.SetDataSource(dsDatatoPrint)
            If Amended Then
                objRpt.SetParameterValue("Amended", True)
            Else
                objRpt.SetParameterValue("Amended", False)
            End If
            If modUtilities.MyHostType = ReturnType.IEL Then
                Dim Language As String = "ENG"
                objRpt.SetParameterValue("IEL", True)
                ' Uses the same culture rule as Print: en gives ENG, and any other language gives
                ' SPA.
                Language = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                objRpt.SetParameterValue("Language", Language)
            Else
                objRpt.SetParameterValue("IEL", False)
                objRpt.SetParameterValue("Language", "ENG")
            End If
            cProgressBar.IncreaseProgress()


            Dim objPreview As New ReportPreview(objRpt, "F480.7C")
            cProgressBar.Close()
            objPreview.Show()

        Catch ex As Exception
            cProgressBar.Close()
            modUtilities.MyErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same steps as Print, but fills the rpt4807COrig report.
    ''' </summary>
    Public Sub PrintOrig(ByVal dsDatatoPrint As dsClientData, ByVal Amended As Boolean)
        'Declare progress bar
        Dim cProgressBar As New ProgressBar("Creating F480.7C Document", 0, 100, 1)
        cProgressBar.progressMax = 2

        Dim objRpt As New rpt4807COrig

        Try
            cProgressBar.Show()
            cProgressBar.IncreaseProgress()

            objRpt.SetDataSource(dsDatatoPrint)
            If Amended Then
                objRpt.SetParameterValue("Amended", True)
            Else
                objRpt.SetParameterValue("Amended", False)
            End If
            If modUtilities.MyHostType = ReturnType.IEL Then
                Dim Language As String = "ENG"
                objRpt.SetParameterValue("IEL", True)
                Language = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                objRpt.SetParameterValue("Language", Language)
            Else
                objRpt.SetParameterValue("IEL", False)
                objRpt.SetParameterValue("Language", "ENG")
            End If
            cProgressBar.IncreaseProgress()


            Dim objPreview As New ReportPreview(objRpt, "F480.7C")
            cProgressBar.Close()
            objPreview.Show()

        Catch ex As Exception
            cProgressBar.Close()
            modUtilities.MyErrorHandler(ex)
        End Try

    End Sub

End Class
