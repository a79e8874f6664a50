' Builds the printable F4806B1 form and hands it to PDFManager to print, preview or save. The
' constructor takes the connection and entity ID from whichever return type matches
' GarmeVel.MyHostType, so that value must already be set before a Printpdf is created.
' PrintDocument fills the report row and derives the form parameters. Under IEL it adds e-filing
' status markers; otherwise it applies the demo and watermark settings. It then picks a PDF
' template for the current tax year. PrintOrSave turns that document into the requested action and
' reports any PDFManager exception through MyErrorHandler.
Imports VALRENO.Utilities.PDFClass
Imports VALRENO.Utilities.PDFClass.PDFManager
Imports GarmeVel.modUtilities
Imports System.IO
Imports System.Xml


Public Class Printpdf

#Region " Declarations & Objects "
    Private TaxReturn As Object
    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer
#End Region

    ''' <summary>
    ''' The argument must match the current host type, or CType throws an InvalidCastException. Any
    ''' host type other than ANNUAL or PARENT is treated as IEL.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)
        If MyHostType = ReturnType.ANNUAL Then
            Dim MyTaxReturn As AnnualTaxReturn = CType(theTaxReturn, AnnualTaxReturn)
            Me.Connection = MyTaxReturn.FileConnection
            Me.EntityID = MyTaxReturn.EntityID

        ElseIf MyHostType = ReturnType.PARENT Then
            Dim MyTaxReturn As InformativeTaxReturn = CType(theTaxReturn, InformativeTaxReturn)
            Me.Connection = MyTaxReturn.FileConnection
            Me.EntityID = MyTaxReturn.EntityID

        Else
            Dim MyTaxReturn As IELTaxReturn = CType(theTaxReturn, IELTaxReturn)
            Me.Connection = MyTaxReturn.FileConnection
            Me.EntityID = MyTaxReturn.EntityID
        End If
    End Sub

#Region " PrintDocument - Begin "
    ' Inputs    : QID 
    Private Function PrintDocument(ByVal QID As Integer) As PrintDocumentInfo
        ' Copied once so every evaluation decision in this call sees the same demo state.
        Dim MrDemo As Boolean = MyIsDemo
        Dim DataSourcePath As String
        ' Under the annual host, the templates are read from the informative application's
        ' folder. Only the last "ANN" in the path changes to "INFO", so a path ending "\ANN"
        ' yields "\INFO\Templates".
        If MyHostType = ReturnType.ANNUAL Then
            DataSourcePath = VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath.ToString, "INFO") & "\Templates"
        Else
            DataSourcePath = MyApplicationPath.ToString & "\Templates"
        End If
        Dim doc As PrintDocumentInfo = Nothing
        Dim Ta As New dsClientDataTableAdapters.tblRptF4806B1TableAdapter
        Dim ds As dsClientData = New dsClientData
        Dim Divider As DivideByFields = New DivideByFields
        Dim row As dsClientData.tblRptF4806B1Row
        doc = New PrintDocumentInfo()
        Ta.Connection = Connection
        ' Loads the report data for this entity only; the next line reads row 0, so an entity with
        ' no row makes the call throw.
        Ta.Fill(ds.tblRptF4806B1, EntityID)
        row = CType(ds.tblRptF4806B1.Rows(0), dsClientData.tblRptF4806B1Row)
        'call method to create addition parameters

        SetPar(doc, "TaxYear", MyCurrentTaxYear.ToString.Substring(3, 1))
        ' Type 1 formats a nine-digit ID as 3-2-4, so "123456789" becomes "123-45-6789"; any other
        ' type gives 2-7, "12-3456789". An ID shorter than nine characters throws.
        If row.CompanyTypeofBusiness = 1 Then
            SetPar(doc, "TypeOfBusiness1", 1)
            SetPar(doc, "CompanyIDNumber1", row.CompanyIDNumber.ToString.Substring(0, 3) & "-" & row.CompanyIDNumber.ToString.Substring(3, 2) & "-" & row.CompanyIDNumber.ToString.Substring(5, 4))
        Else
            SetPar(doc, "TypeOfBusiness1", 2)
            SetPar(doc, "CompanyIDNumber1", row.CompanyIDNumber.ToString.Substring(0, 2) & "-" & row.CompanyIDNumber.ToString.Substring(2, 7))
        End If
        ' Municipal codes come from an embedded XML resource. MunicipalCode is added for each row
        ' whose MunID matches the company's; with no match the parameter is never set.
        ds.tblMunicipalCodes.ReadXml(New Xml.XmlTextReader(New System.IO.StringReader(My.Resources.MunicipalCodes)))
        Dim r As dsClientData.tblMunicipalCodesRow
        For Each r In ds.tblMunicipalCodes.Rows
            If row.CompanyMuninID = r.MunID Then
                SetPar(doc, "MunicipalCode", r.MunCode)
            End If
        Next

        doc.data = Divider.CreateDividedDS(ds, ds.tblRptF4806B1.TableName)
        ' Outside IEL, evaluation follows the demo flag, and the settings watermark is added only
        ' for non-demo prints with UseWatermarkINFO on.
        If Not MyHostType = ReturnType.IEL Then
            doc.evaluation = MrDemo
            If Not doc.evaluation Then
                If My.Settings.UseWatermarkINFO = True Then
                    SetPar(doc, "Watermark", My.Settings.WatermarkINFO)
                Else
                End If
            Else
            End If
        Else
            SetPar(doc, "asd", "")

            ' IEL prints are never marked as evaluation copies; the e-filing state below decides
            ' the marking instead.
            doc.evaluation = False
            Dim T As New dsClientDataTableAdapters.tblF4806XEFTableAdapter
            Dim TC As New dsClientDataTableAdapters.tblF4806XcEFTableAdapter
            Dim TEfAll As New dsClientDataTableAdapters.tblF4806XAllTableAdapter
            Dim TCEfAll As New dsClientDataTableAdapters.tblF4806XcAllTableAdapter
            Dim TB As New dsClientDataTableAdapters.tblF4806BEFDateTableAdapter
            Dim TBC As New dsClientDataTableAdapters.tblF4806BCEFDateTableAdapter

            ' Defaults stand when a query returns no row or its value will not convert; the Catch
            ' blocks below leave these values untouched.
            Dim TEfAllCount As Integer = 0
            Dim CTEfAllCount As Integer = 0
            Dim TEfCount As Integer = 0
            Dim CTEfCount As Integer = 0
            Dim DateB As Date = "1/1/1900"
            Dim DateC As Date = "1/1/1900"
            TEfAll.Connection = Connection
            TCEfAll.Connection = Connection
            T.Connection = Connection
            TC.Connection = Connection
            TB.Connection = Connection
            TBC.Connection = Connection

            TEfAll.Fill(ds.tblF4806XAll, EntityID, 3)
            TCEfAll.Fill(ds.tblF4806XcAll, 3)
            T.Fill(ds.tblF4806XEF, 3, EntityID)
            TC.Fill(ds.tblF4806XcEF, 3)
            TB.Fill(ds.tblF4806BEFDate)
            TBC.Fill(ds.tblF4806BCEFDate)
            If ds.tblF4806XAll.Rows.Count > 0 Then
                Try
                    TEfAllCount = CInt(ds.tblF4806XAll.Rows(0)(0))
                Catch
                End Try
            End If
            If ds.tblF4806XcAll.Rows.Count > 0 Then
                Try
                    CTEfAllCount = CInt(ds.tblF4806XcAll.Rows(0)(0))
                Catch
                End Try
            End If

            If ds.tblF4806XEF.Rows.Count > 0 Then
                Try
                    TEfCount = CInt(ds.tblF4806XEF.Rows(0)(0))
                Catch
                End Try
            End If
            If ds.tblF4806XcEF.Rows.Count > 0 Then
                Try
                    CTEfCount = CInt(ds.tblF4806XcEF.Rows(0)(0))
                Catch
                End Try
            End If

            If ds.tblF4806BEFDate.Rows.Count > 0 Then
                Try
                    DateB = CDate(ds.tblF4806BEFDate.Rows(0)(0))
                Catch
                End Try
            End If

            If ds.tblF4806BEFDate.Rows.Count > 0 Then
                Try
                    DateB = CDate(ds.tblF4806BEFDate.Rows(0)(0))
                Catch
                End Try
            End If
            If ds.tblF4806BCEFDate.Rows.Count > 0 Then
                Try
                    DateC = CDate(ds.tblF4806BCEFDate.Rows(0)(0))
                Catch
                End Try
            End If
            ' Watermarked as not e-filed when nothing is e-filed or either pair of counts differs.
            ' For example, TEfCount 2 with TEfAllCount 3 gets the watermark; only fully matching,
            ' non-zero counts get the signed text.
            If TEfCount = 0 Or Not TEfCount = TEfAllCount Or Not CTEfCount = CTEfAllCount Then
                SetPar(doc, "WatermarkIEL", My.Resources.ReportsAndMessages.ReportWatermarkNoEF)
            Else
                SetPar(doc, "EFSigned", My.Resources.ReportsAndMessages.ReportEFiledSigned)
                ' Prints the later of the two e-file dates; on a tie, DateC is used.
                If DateB > DateC Then
                    SetPar(doc, "F4806B1Date", DateB)
                Else
                    SetPar(doc, "F4806B1Date", DateC)
                End If

            End If
            Dim MainRow As dsClientData.tblRptF4806B1Row
            MainRow = ds.tblRptF4806B1(0)
            ' Only returns not already marked as amended are checked. OrigAmend is set when
            ' CTEfAllCount is above zero, or when some but not all records are e-filed.
            If MainRow.OrigAmend = False Then
                If CTEfAllCount > 0 Then
                    SetPar(doc, "OrigAmend", CType(True, String))
                End If
                If TEfCount > 0 And Not TEfCount = TEfAllCount Then
                    SetPar(doc, "OrigAmend", CType(True, String))
                End If
            End If

        End If

        ' Only 2010 and 2011 have templates. Any other year shows a message and returns
        ' Nothing.
        Select Case MyCurrentTaxYear
            ' Only these two years map to a template file; the returned document depends on
            ' MyCurrentTaxYear, not on anything stored with the return.
            Case 2010
                doc.template = DataSourcePath & "\F4806B1_rev0810.pdf"
            Case 2011
                doc.template = DataSourcePath & "\F4806B1_rev2311.pdf"
            Case Else
                MsgBox("This return is not available for this Tax Year", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                Return Nothing
        End Select
        Return doc
    End Function

    Private Sub setvals(ByVal row As dsClientData.tblRptF4806B1Row)
        Try
            row.PostalAddress = row.PostalAddress1 & " " & row.PostalAddress2

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Values are passed as strings, so the Integer and Date arguments used above convert
    ''' implicitly: 1 becomes "1", and dates use the current culture's format.
    ''' </summary>
    Sub SetPar(ByRef doc As PrintDocumentInfo, ByVal parameterName As String, ByVal ParameterValue As String)
        doc.parameters.Add(parameterName, ParameterValue)
    End Sub
    ' Inputs    : Action - List of Action: Print, Preview, Save
    ' Returns   : No return value
    Public Sub PrintOrSave(ByVal Action As PDFAction, ByVal QID As Integer)
        Dim PDFManager As VALRENO.Utilities.PDFClass.PDFManager = New VALRENO.Utilities.PDFClass.PDFManager()
        'Call method to collate documents
        Dim docs As Dictionary(Of String, PrintDocumentInfo) = New Dictionary(Of String, PrintDocumentInfo)()
        Dim doc As PrintDocumentInfo = Nothing
        doc = PrintDocument(QID)
        ' PrintDocument has already shown the message for an unsupported year, so nothing is sent
        ' to PDFManager.
        If doc Is Nothing Then Exit Sub
        'add document
        If doc IsNot Nothing Then docs.Add("GARMEVEL-Withholding", doc)
        For Each d As PrintDocumentInfo In docs.Values
            ' An exception from adding a document is reported, but the loop and the requested
            ' action still run.
            PDFManager.AddDocument(d)
            'Show error
            If PDFManager.returnedException IsNot Nothing Then MyErrorHandler(PDFManager.returnedException)
        Next
        'Call Action
        Select Case Action
            Case PDFAction.Print : PDFManager.Print()
            Case PDFAction.Preview : PDFManager.Preview()
            Case PDFAction.Save : PDFManager.Save()
        End Select
        'Show error
        If PDFManager.returnedException IsNot Nothing Then MyErrorHandler(PDFManager.returnedException)
    End Sub

#End Region

End Class
