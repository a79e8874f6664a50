''' <summary>
''' Builds the F499R-2/W-2 Crystal Reports documents from a dsClientData set and either shows them
''' in a preview window or exports one employee's copy to PDF. The preview methods share one
''' sequence: show a two-step progress bar, bind the data set to a report class, set the IEL and
''' Language parameters from the shared MyHostType and the UI culture, then close the bar and show
''' the preview. Apart from the report class, the main difference between methods is how they set
''' these parameters. Any exception closes the bar and goes to MyErrorHandler instead of reaching
''' the caller.
''' </summary>
Public Class Printpdf

#If CONFIG <> "REF" Then
    Public Sub Print(ByVal dsDatatoPrint As dsClientData, Optional ByVal theTaxReturn As Object = Nothing)
        Dim MyProgress As New VALRENO.Utilities.ProgressBar("Creating F499R-2/W-2 Document", 0, 100, 1)
        ' The maximum of 2 matches the two IncreaseProgress calls below: one after the data is
        ' bound and one after the parameters are set.
        MyProgress.progressMax = 2
        Dim rpt As New rptW_2BC
        Try
            MyProgress.Show()
            MyProgress.IncreaseProgress()
            rpt.SetDataSource(dsDatatoPrint)
            'Check if we are on IEL Host and if we are printing in Spanish
            If MyHostType = ReturnType.IEL Then
                Dim lang As String = "ENG"
                rpt.SetParameterValue("IEL", True)
                ' A UI culture whose language is English ("en", "en-US") gives English; any other culture
                ' gives Spanish.
                lang = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rpt.SetParameterValue("Language", lang)
            Else
                rpt.SetParameterValue("IEL", False)
                rpt.SetParameterValue("Language", "ENG")
            End If

            MyProgress.IncreaseProgress()

            Dim rptView As New VALRENO.Utilities.ReportPreview(rpt, "F499R-2/W-2")
            ' The progress bar is closed once the preview object is built and before it is shown.
            MyProgress.Close()
            rptView.Show()
        Catch ex As Exception
            MyProgress.Close()
            MyErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as Print, but with the rptW_2BCEmpNum report. IEL and Language are set only under
    ''' the IEL host; under other hosts this method leaves both parameters alone.
    ''' </summary>
    Public Sub PrinEmpNum(ByVal dsDatatoPrint As dsClientData)
        Dim MyProgress As New VALRENO.Utilities.ProgressBar("Creating F499R-2/W-2 Document", 0, 100, 1)
        MyProgress.progressMax = 2
        Dim rpt As New rptW_2BCEmpNum
        Try
            MyProgress.Show()
            MyProgress.IncreaseProgress()
            rpt.SetDataSource(dsDatatoPrint)
            'Check if we are on IEL Host and if we are printing in Spanish
            If MyHostType = ReturnType.IEL Then
                Dim lang As String = "ENG"
                rpt.SetParameterValue("IEL", True)
                lang = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rpt.SetParameterValue("Language", lang)
            End If

            MyProgress.IncreaseProgress()

            Dim rptView As New VALRENO.Utilities.ReportPreview(rpt, "F499R-2/W-2")
            MyProgress.Close()
            rptView.Show()
        Catch ex As Exception
            MyProgress.Close()
            MyErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one employee's copy to Path as a PDF, with no preview or progress bar. It copies the
    ''' tblRptF499R2W2 rows whose SocialSecurityNo equals SSN into a new data set, along with all of
    ''' tblBasicInfo, so the report sees only that employee.
    ''' </summary>
    Public Sub SaveIndividualPDF(ByVal dsDatatoPrint As dsClientData, ByVal SSN As String, ByVal Path As String, Optional ByVal theTaxReturn As Object = Nothing)
        Dim rpt As New rptW_2BC
        Try
            Dim ds As New dsClientData
            ' If no row matches SSN, CopyToDataTable throws InvalidOperationException. The outer
            ' Catch then reports it and no file is written.
            ds.tblRptF499R2W2.Merge((From rw In dsDatatoPrint.tblRptF499R2W2
                    Where rw.SocialSecurityNo = SSN).CopyToDataTable)
            ds.tblBasicInfo.Merge(dsDatatoPrint.tblBasicInfo)
            rpt.SetDataSource(ds)
            'Check if we are on IEL Host and if we are printing in Spanish
            If MyHostType = ReturnType.IEL Then
                Dim lang As String = "ENG"
                rpt.SetParameterValue("IEL", True)
                lang = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rpt.SetParameterValue("Language", lang)
            Else
                rpt.SetParameterValue("IEL", False)
                rpt.SetParameterValue("Language", "ENG")
            End If
            ' An existing file at Path is deleted first. If the delete fails, the error is
            ' swallowed and ExportToDisk still tries to write there; any failure from the export
            ' reaches the outer Catch.
            If IO.File.Exists(Path) Then
                Try
                    IO.File.Delete(Path)
                Catch ex As Exception

                End Try
            End If
            rpt.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, Path)
        Catch ex As Exception
            MyErrorHandler(ex)
        Finally
            ' The report is disposed whether or not the export succeeded. The preview methods
            ' instead hand their report to ReportPreview and do not dispose it.
            rpt.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Employer copy: same sequence and parameter rules as Print, using the rptW_2D report.
    ''' </summary>
    Public Sub PrintEmployerCopy(ByVal dsDatatoPrint As dsClientData, Optional ByVal theTaxReturn As Object = Nothing)
        Dim MyProgress As New VALRENO.Utilities.ProgressBar("Creating F 499R-2/W-2 Document", 0, 100, 1)
        MyProgress.progressMax = 2
        Dim rpt As New rptW_2D
        Try
            MyProgress.Show()
            MyProgress.IncreaseProgress()
            rpt.SetDataSource(dsDatatoPrint)
            'Check if we are on IEL Host and if we are printing in Spanish
            If MyHostType = ReturnType.IEL Then
                Dim lang As String = "ENG"
                rpt.SetParameterValue("IEL", True)
                lang = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rpt.SetParameterValue("Language", lang)
            Else
                rpt.SetParameterValue("IEL", False)
                rpt.SetParameterValue("Language", "ENG")
            End If

            MyProgress.IncreaseProgress()

            Dim rptView As New VALRENO.Utilities.ReportPreview(rpt, "F499R-2/W-2")
            MyProgress.Close()
            rptView.Show()
        Catch ex As Exception
            MyProgress.Close()
            MyErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence and parameter rules as Print, using the rptW_2Orig report.
    ''' </summary>
    Public Sub PrintSSaCopy(ByVal dsDatatoPrint As dsClientData, Optional ByVal theTaxReturn As Object = Nothing)
        Dim MyProgress As New VALRENO.Utilities.ProgressBar("Creating F 499R-2/W-2 Document", 0, 100, 1)
        MyProgress.progressMax = 2
        Dim rpt As New rptW_2Orig
        Try
            MyProgress.Show()
            MyProgress.IncreaseProgress()
            rpt.SetDataSource(dsDatatoPrint)
            'Check if we are on IEL Host and if we are printing in Spanish
            If MyHostType = ReturnType.IEL Then
                Dim lang As String = "ENG"
                rpt.SetParameterValue("IEL", True)
                lang = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rpt.SetParameterValue("Language", lang)
            Else
                rpt.SetParameterValue("IEL", False)
                rpt.SetParameterValue("Language", "ENG")
            End If

            MyProgress.IncreaseProgress()

            Dim rptView As New VALRENO.Utilities.ReportPreview(rpt, "F499R-2/W-2")
            MyProgress.Close()
            rptView.Show()
        Catch ex As Exception
            MyProgress.Close()
            MyErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence and parameter rules as Print, using the rptW_2A report.
    ''' </summary>
    Public Sub PrintHaciendaCopy(ByVal dsDatatoPrint As dsClientData)
        Dim MyProgress As New VALRENO.Utilities.ProgressBar("Creating F 499R-2/W-2 Document", 0, 100, 1)
        MyProgress.progressMax = 2
        Dim rpt As New rptW_2A
        Try
            MyProgress.Show()
            MyProgress.IncreaseProgress()
            rpt.SetDataSource(dsDatatoPrint)
            'Check if we are on IEL Host and if we are printing in Spanish
            If MyHostType = ReturnType.IEL Then
                Dim lang As String = "ENG"
                rpt.SetParameterValue("IEL", True)
                lang = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", "ENG", "SPA")
                rpt.SetParameterValue("Language", lang)
            Else
                rpt.SetParameterValue("IEL", False)
                rpt.SetParameterValue("Language", "ENG")
            End If

            MyProgress.IncreaseProgress()

            Dim rptView As New VALRENO.Utilities.ReportPreview(rpt, "F499R-2/W-2")
            MyProgress.Close()
            rptView.Show()
        Catch ex As Exception
            MyProgress.Close()
            MyErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the data to rptW_2BC_DupAll and shows it without setting IEL or Language, so neither
    ''' the host type nor the UI culture affects this output.
    ''' </summary>
    Public Sub PrintMivolin(ByVal dsDatatoPrint As dsClientData)
        Dim MyProgress As New VALRENO.Utilities.ProgressBar("Creating F 499R-2/W-2 Document", 0, 100, 1)
        MyProgress.progressMax = 2
        Dim rpt As New rptW_2BC_DupAll
        Try
            MyProgress.Show()
            MyProgress.IncreaseProgress()
            rpt.SetDataSource(dsDatatoPrint)


            MyProgress.IncreaseProgress()

            Dim rptView As New VALRENO.Utilities.ReportPreview(rpt, "F499R-2/W-2")
            MyProgress.Close()
            rptView.Show()
        Catch ex As Exception
            MyProgress.Close()
            MyErrorHandler(ex)
        End Try
    End Sub
#End If

End Class
