' Produces the form's output in two ways. Print shows a report preview from a dataset that is
' already filled, while PrintOrSave fills a PDF template with named parameters and then prints,
' previews or saves it. The constructor takes the return as Object and casts it according to the
' shared MyHostType, which is set by whichever plugin's Initialize ran. From the cast return it
' keeps the connection and entity ID that every later query uses. PrintDocument turns report rows,
' preparer settings and, for IEL hosts, filing counts into string parameters and picks a template
' by tax year.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.OleDb
Imports System.Xml

Public Class Printpdf

    ''' <summary>
    ''' Kept as given; only the Connection and EntityID taken from it are read later.
    ''' </summary>
    Private TaxReturn As Object

    Private Connection As OleDbConnection
    Private EntityID As Integer
    Public Sub New(ByVal theTaxReturn As Object)
        TaxReturn = theTaxReturn
        ' The cast must match the host type, or InvalidCastException is raised. Any host type
        ' other than ANNUAL or PARENT, IEL included, falls to the IELTaxReturn branch.
        If MyHostType = ReturnType.ANNUAL Then
            Dim _Year As AnnualTaxReturn = CType(theTaxReturn, AnnualTaxReturn)
            Connection = _Year.FileConnection
            EntityID = _Year.EntityID

        ElseIf MyHostType = ReturnType.PARENT Then
            Dim _Year As InformativeTaxReturn = CType(theTaxReturn, InformativeTaxReturn)
            Connection = _Year.FileConnection
            EntityID = _Year.EntityID
        Else
            Dim _Year As IELTaxReturn = CType(theTaxReturn, IELTaxReturn)
            Connection = _Year.FileConnection
            EntityID = _Year.EntityID
        End If


    End Sub
    ''' <summary>
    ''' ReportPage picks the layout: 1 uses rpt48030P1 and 2 uses rpt48030P2.
    ''' </summary>
    Public Sub Print(ByVal dsDatatoPrint As dsClientData, ByVal ReportPage As Integer)
        Dim _progressBar As New VALRENO.Utilities.ProgressBar("Creating F480.30 Document", 0, 100, 1)
        Dim _Report As ReportClass
        ' Two steps are shown, data binding and preview creation, to match the two
        ' IncreaseProgress calls below.
        _progressBar.progressMax = 2
        If ReportPage = 1 Then
            _Report = New rpt48030P1()
        ElseIf ReportPage = 2 Then
            _Report = New rpt48030P2()

        End If
        ' The progress bar is closed on both paths, so it is also closed after a failure; errors
        ' go to MyErrorHandler instead of reaching the caller.
        Try
            _progressBar.Show()
            _progressBar.IncreaseProgress()
            _Report.SetDataSource(dsDatatoPrint)
            _progressBar.IncreaseProgress()

            Dim _ReportPreview As New VALRENO.Utilities.ReportPreview(_Report, "F480.30")
            _progressBar.Close()
            _ReportPreview.Show()
        Catch ex As Exception
            _progressBar.Close()
            MyErrorHandler(ex)
        End Try
    End Sub
    'Changes the logic of what is printed depending on the file type
    Private Function PrintDocument(ByVal QID As Integer) As VALRENO.Utilities.PDFClass.PrintDocumentInfo

        Dim Path As String
        If MyHostType = ReturnType.ANNUAL Then
            ' Only the last "ANN" in the path changes. For example, C:\App\ANN becomes
            ' C:\App\INFO\Templates.
            Path = VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath.ToString, "INFO") + "\Templates" 'Application folder ...
        ElseIf MyHostType = ReturnType.PARENT Then
            Path = MyApplicationPath.ToString + "\Templates"
        Else
            Path = MyApplicationPath.ToString + "\Templates"
        End If
        'GENERAL INFO

        Dim _PDFDocument As VALRENO.Utilities.PDFClass.PrintDocumentInfo = Nothing 'result variable
        Dim reportAdapter As New GarmeVel.dsClientDataTableAdapters.tblRptF48030TableAdapter
        Dim ETDataset As New dsClientData
        Dim lclDivideFields As New DivideByFields
        Dim SpecialistAdaptor As New dsClientDataTableAdapters.tblSelectedSpecialistTableAdapter
        _PDFDocument = New VALRENO.Utilities.PDFClass.PrintDocumentInfo
        Dim _ReturnRow As dsClientData.tblRptF48030Row
        Dim IsDemo As Boolean = MyIsDemo
        ' Both adapters use the return's own connection, so all data comes from that file.
        reportAdapter.Connection = Connection
        SpecialistAdaptor.Connection = Connection

        ' Constraint checks are turned off so that filling only some related tables does not raise
        ' ConstraintException for missing parent rows or nulls.
        ETDataset.EnforceConstraints = False
        reportAdapter.Fill(ETDataset.tblRptF48030, EntityID)

        SpecialistAdaptor.Fill(ETDataset.tblSelectedSpecialist)
        ' Needs at least one report row for EntityID; with none, Rows(0) throws and no document is
        ' built.
        _ReturnRow = ETDataset.tblRptF48030.Rows(0)

        Try
            ' Takes the fourth character of the year, e.g. 2011 gives "1"; a shorter year string
            ' makes Substring throw, and the empty Catch leaves the parameter out.
            SetPar(_PDFDocument, "TaxYear", MyCurrentTaxYear.ToString.Substring(3, 1))
        Catch
        End Try

        ' Type 1 splits the nine-character ID as 3-2-4, so 123456789 becomes 123-45-6789; any
        ' other type splits it 2-7, giving 12-3456789. A shorter ID makes Substring throw, and the
        ' ID parameter is left out.
        If _ReturnRow.CompanyTypeofBusiness = 1 Then
            Try
                SetPar(_PDFDocument, "TypeOfBusiness1", 1)
            Catch
            End Try
            Try
                SetPar(_PDFDocument, "CompanyIDNumber1", _ReturnRow.CompanyIDNumber.ToString.Substring(0, 3) + "-" + _ReturnRow.CompanyIDNumber.ToString.Substring(3, 2) + "-" + _ReturnRow.CompanyIDNumber.ToString.Substring(5, 4))
            Catch
            End Try
        Else
            Try
                SetPar(_PDFDocument, "TypeOfBusiness1", 2)
            Catch
            End Try
            Try
                SetPar(_PDFDocument, "CompanyIDNumber1", _ReturnRow.CompanyIDNumber.ToString.Substring(0, 2) + "-" + _ReturnRow.CompanyIDNumber.ToString.Substring(2, 7))
            Catch
            End Try
        End If


        ' Municipal codes are read from an embedded XML resource, not from the file connection.
        ETDataset.tblMunicipalCodes.ReadXml(New XmlTextReader(New System.IO.StringReader(My.Resources.MunicipalCodes)))

        ' MunicipalCode is added for a row whose MunID matches the company's; with no match the
        ' parameter is not added.
        For Each municipalCodeRow As dsClientData.tblMunicipalCodesRow In ETDataset.tblMunicipalCodes.Rows
            If _ReturnRow.CompanyMuninID = municipalCodeRow.MunID Then
                SetPar(_PDFDocument, "MunicipalCode", municipalCodeRow.MunCode)
            End If
        Next

        ' Grab Preparer Info from file
        ' Declared as Object, so the members below are bound late and a wrong member name fails
        ' only at run time.
        Dim Settings As Object = New ETSettingsType.InformativeSettingsFile
        Settings.Load(My.Settings.TaxYear)

        ' Preparer and specialist parameters are added only when the settings loaded for
        ' My.Settings.TaxYear ask for preparer details to be printed.
        If Settings.SettingsInfo.PreparerInformation.PrintPrerarerInfo Then
            Dim preparerSettings As ETSettingsType.PreparerFile = New ETSettingsType.PreparerFile
            ' Load reports a failure by its result, not by an exception. The failure is shown and
            ' the form prints with the empty preparer details the file starts with.
            If Not preparerSettings.Load(Settings.SettingsInfo.PreparerInformation.PreparerInfoLocation) Then
                MyErrorHandler(New IO.IOException(preparerSettings.LastErrorMsg))
            End If
            Dim Specialist As dsClientData.tblSelectedSpecialistRow
            ' First needs at least one selected-specialist row; on an empty table it throws
            ' InvalidOperationException.
            Specialist = ETDataset.tblSelectedSpecialist.First
            SetPar(_PDFDocument, "PrepName", Specialist.SpecialistFullName)
            SetPar(_PDFDocument, "OrganizationName", preparerSettings.SettingsInfo.Organizationname)
            SetPar(_PDFDocument, "Address1", preparerSettings.SettingsInfo.Address)
            SetPar(_PDFDocument, "PrepCity", preparerSettings.SettingsInfo.City)
            SetPar(_PDFDocument, "PrepState", preparerSettings.SettingsInfo.State)
            SetPar(_PDFDocument, "PreparerSSN", preparerSettings.SettingsInfo.PreparerSSN)
            SetPar(_PDFDocument, "PreparerSSN", preparerSettings.SettingsInfo.PreparerSSN)
            SetPar(_PDFDocument, "PhoneNumber", preparerSettings.SettingsInfo.PostalCode)
            Dim reg_Num As String = ""
            ' The registration number comes from an entry whose name and PTIN match the selected
            ' specialist's name and social security field. If several entries match, the last one
            ' wins; with none, the parameter is sent empty.
            For Each SpecialistInfo As ETSettingsType.SpecialistInfo In preparerSettings.SettingsInfo.SpecialistsInfo
                If SpecialistInfo.SpecialistName = Specialist.SpecialistFullName And SpecialistInfo.SpecialistPTIN = Specialist.SpecialistSocialSecurity Then
                    reg_Num = SpecialistInfo.SpecialistRegisterNumber
                End If
            Next
            SetPar(_PDFDocument, "RegistrationNum", reg_Num)
            ' SelfSpecialist is added as X only for self-employed preparers; otherwise it is not
            ' added at all.
            If preparerSettings.SettingsInfo.SelfEmployed Then
                SetPar(_PDFDocument, "SelfSpecialist", "X")
            End If
        End If

        ' CreateDividedDS gets the whole dataset and the report table's name, and its result
        ' becomes the template data.
        _PDFDocument.data = lclDivideFields.CreateDividedDS(ETDataset, ETDataset.tblRptF48030.TableName)

        ' Non-IEL hosts: evaluation follows the demo flag, and the watermark text from settings is
        ' added only for non-demo copies with watermarking turned on.
        If MyHostType <> ReturnType.IEL Then
            _PDFDocument.evaluation = IsDemo
            If Not _PDFDocument.evaluation Then
                If My.Settings.UseWatermarkINFO Then
                    SetPar(_PDFDocument, "Watermark", My.Settings.WatermarkINFO)
                End If
            End If
        Else
            ' IEL hosts clear the CEG label; the watermark here depends on the filing counts read
            ' below.
            SetPar(_PDFDocument, "CEGlabel", "")
            _PDFDocument.evaluation = False 'Checks to display the watermark only if demo
            Dim f4806Xadapter As New dsClientDataTableAdapters.tblF4806XEFTableAdapter
            Dim f4806XcAdapter As New dsClientDataTableAdapters.tblF4806XcEFTableAdapter
            Dim f4806XAllAdapter As New dsClientDataTableAdapters.tblF4806XAllTableAdapter
            Dim f4806XcAllAdapter As New dsClientDataTableAdapters.tblF4806XcAllTableAdapter
            Dim f4806CEFDateADapter As New dsClientDataTableAdapters.tblF4806CEFDateTableAdapter
            Dim f4806CcEFDateADapter As New dsClientDataTableAdapters.tblF4806CCEFDateTableAdapter

            'Add the 4806X logic

            Dim TotalFormsAll As Integer = 0
            Dim TotalFormsAnyC_All As Integer = 0
            Dim TotalForms As Integer = 0
            Dim TotalFormsAnyC As Integer = 0
            Dim F4806Date As Date = CDate("1/1/1900")
            Dim F4806cDate As Date = CDate("1/1/1900")

            f4806XAllAdapter.Connection = Me.Connection
            f4806XcAllAdapter.Connection = Me.Connection
            f4806Xadapter.Connection = Me.Connection
            f4806XcAdapter.Connection = Me.Connection
            f4806CEFDateADapter.Connection = Me.Connection
            f4806CcEFDateADapter.Connection = Me.Connection

            f4806XAllAdapter.Fill(ETDataset.tblF4806XAll, EntityID, "5")
            f4806XcAllAdapter.Fill(ETDataset.tblF4806XcAll, "5")

            f4806Xadapter.Fill(ETDataset.tblF4806XEF, "5", EntityID)
            f4806XcAdapter.Fill(ETDataset.tblF4806XcEF, "5")
            f4806CEFDateADapter.Fill(ETDataset.tblF4806CEFDate)
            f4806CcEFDateADapter.Fill(ETDataset.tblF4806CCEFDate)

            ' Each count and date comes from the first column of the first row; an empty table or
            ' a failed conversion, such as DBNull, leaves the 0 or 1/1/1900 default.
            If ETDataset.tblF4806XAll.Rows.Count > 0 Then
                Try
                    TotalFormsAll = ETDataset.tblF4806XAll.Rows(0)(0)
                Catch
                End Try
            End If
            If ETDataset.tblF4806XcAll.Rows.Count > 0 Then
                Try
                    TotalFormsAnyC_All = ETDataset.tblF4806XcAll.Rows(0)(0)
                Catch
                End Try
            End If


            If ETDataset.tblF4806XEF.Rows.Count > 0 Then
                Try
                    TotalForms = ETDataset.tblF4806XEF.Rows(0)(0)
                Catch
                End Try
            End If
            If ETDataset.tblF4806XcEF.Rows.Count > 0 Then
                Try
                    TotalFormsAnyC = ETDataset.tblF4806XcEF.Rows(0)(0)
                Catch
                End Try
            End If
            If ETDataset.tblF4806CEFDate.Rows.Count > 0 Then
                Try
                    F4806Date = ETDataset.tblF4806CEFDate.Rows(0)(0)
                Catch
                End Try
            End If
            If ETDataset.tblF4806CCEFDate.Rows.Count > 0 Then
                Try
                    F4806cDate = ETDataset.tblF4806CCEFDate.Rows(0)(0)
                Catch
                End Try
            End If

            ' Any mismatch adds the ReportWatermarkNoEF watermark. For example, TotalForms 8 with
            ' TotalFormsAll 10 is watermarked, while 10 and 10 with corrected counts of 2 and 2
            ' takes the signed branch.
            If TotalForms = 0 Or TotalForms <> TotalFormsAll Or TotalFormsAnyC <> TotalFormsAnyC_All Then

                SetPar(_PDFDocument, "WatermarkIEL", My.Resources.ReportsAndMessages.ReportWatermarkNoEF)
            Else

                SetPar(_PDFDocument, "EFSigned", My.Resources.ReportsAndMessages.ReportEFiledSigned)
                ' The later of the two dates is shown; when they are equal, including both staying
                ' at the 1900 default, F4806cDate is used.
                If F4806Date > F4806cDate Then
                    SetPar(_PDFDocument, "EFDate", F4806Date)
                Else
                    SetPar(_PDFDocument, "EFDate", F4806cDate)
                End If

            End If
            'Include this at the end 
            Dim declarationRow As dsClientData.tblRptF48030Row = ETDataset.tblRptF48030(0)
            ' Only a return not already marked amended gets the flag here. Any corrected forms in
            ' the All count set it, and so does a nonzero EF count that differs from the All
            ' count.
            If Not declarationRow.Amended Then
                If TotalFormsAnyC_All > 0 Then
                    'IF we have forms with send to this entity, we need to add the amended circle
                    SetPar(_PDFDocument, "Amended", True)
                End If
                If TotalForms > 0 And TotalForms <> TotalFormsAll Then
                    'IF we have forms with send to this entity, we need to add the amended circle
                    SetPar(_PDFDocument, "Amended", True)
                End If
            End If
        End If


        ' Only 2010 and 2011 have templates; for any other year the user is told so and Nothing is
        ' returned, which makes PrintOrSave stop without output.
        Select Case MyCurrentTaxYear
            Case 2010
                _PDFDocument.template = Path + "\F48030_rev0710.pdf" ' set the path of the report
            Case 2011
                _PDFDocument.template = Path + "\F48030_rev2311.pdf" ' set the path of the report
            Case Else
                MsgBox("This Return is not available for this Tax Year", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                Return Nothing
        End Select

        Return _PDFDocument

    End Function

    ''' <summary>
    ''' Joins the two postal address lines with a space; a null column makes the typed getter throw,
    ''' and the empty Catch leaves the row unchanged.
    ''' </summary>
    Private Sub setvals(ByVal row As GarmeVel.dsClientData.tblRptF48030Row)
        Try
            row.CompanyPostalAddress1 = row.CompanyPostalAddress1 & " " & row.CompanyPostalAddress2
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Every value arrives as String, so numbers, booleans and dates from PrintDocument are
    ''' converted implicitly: True becomes "True" and dates take the current culture's format.
    ''' </summary>
    Public Sub SetPar(ByRef doc As VALRENO.Utilities.PDFClass.PrintDocumentInfo, ByVal parameterName As String, ByVal ParameterValue As String)
        doc.parameters.Add(parameterName, ParameterValue)
    End Sub
    ''' <summary>
    ''' Builds the document with PrintDocument, hands it to a new PDFManager and then runs the
    ''' requested action on it.
    ''' </summary>
    Public Sub PrintOrSave(ByVal Action As PDFAction, ByVal QID As Integer)

        Dim _pdfManager As New VALRENO.Utilities.PDFClass.PDFManager
        Dim _PrintDocumentCollection As New Dictionary(Of String, VALRENO.Utilities.PDFClass.PrintDocumentInfo)

        Dim doc As VALRENO.Utilities.PDFClass.PrintDocumentInfo = Nothing

        doc = PrintDocument(QID)
        ' When PrintDocument returns Nothing, there is no template for the year: nothing is done.
        If doc Is Nothing Then Exit Sub
        If doc IsNot Nothing Then
            ' The document is stored under a fixed key, so the collection holds at most one entry.
            _PrintDocumentCollection.Add("GARMEVEL-Withholding", doc)


        End If



        For Each _doc As VALRENO.Utilities.PDFClass.PrintDocumentInfo In _PrintDocumentCollection.Values
            _pdfManager.AddDocument(_doc)
            ' The manager reports failures through returnedException instead of throwing; each one
            ' is passed to MyErrorHandler, and the action below still runs.
            If _pdfManager.returnedException IsNot Nothing Then
                MyErrorHandler(_pdfManager.returnedException)
            End If
        Next

        ' An Action other than Print, Preview or Save does nothing here, but the exception check
        ' after it still runs.
        Select Case Action
            Case PDFAction.Print

                _pdfManager.Print()
            Case PDFAction.Preview

                _pdfManager.Preview()
            Case PDFAction.Save

                _pdfManager.Save()
        End Select
        If _pdfManager.returnedException IsNot Nothing Then
            MyErrorHandler(_pdfManager.returnedException)
        End If
    End Sub
End Class
