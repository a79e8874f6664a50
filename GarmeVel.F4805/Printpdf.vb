' Builds the printable description of a withholding form from one report row, then prints,
' previews or saves it. The constructor takes the host's tax-return object and keeps its database
' connection and entity id. Every table adapter in PrintDocument uses that connection, and the
' entity-filtered queries use that id. PrintOrSave calls PrintDocument, which loads the row for a
' QID, adds named field values through SetPar, and picks a PDF template by tax year. For the IEL
' host it also queries submission counts and dates. Those decide whether the form shows a
' not-filed watermark or a filed-and-signed mark with a date.
Option Explicit On
Imports VALRENO.Utilities

Public Class Printpdf
    Dim TaxReturn ' as Object
    ''' <summary>
    ''' Set once in New from the tax return. Every adapter in PrintDocument is pointed at this
    ''' connection before it fills.
    ''' </summary>
    Dim Connection As OleDb.OleDbConnection
    ''' <summary>
    ''' Set once in New from the tax return. Passed to the queries that filter by entity.
    ''' </summary>
    Dim EntityID As Integer
    ''' <summary>
    ''' The return is cast according to the global host type, so the object passed must match it. An
    ''' annual host needs an AnnualTaxReturn and a parent host an InformativeTaxReturn. Any other
    ''' host needs an IELTaxReturn; a mismatched object makes CType throw an InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn)
        TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            Dim AnnualTax As AnnualTaxReturn = CType(theTaxReturn, AnnualTaxReturn)
            Me.Connection = AnnualTax.FileConnection
            Me.EntityID = AnnualTax.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim ParentTax As InformativeTaxReturn = CType(theTaxReturn, InformativeTaxReturn)
            Me.Connection = ParentTax.FileConnection
            Me.EntityID = ParentTax.EntityID
        Else
            ' Every host type other than annual or parent lands here, so IEL is the default
            ' branch.
            Dim IELTax As IELTaxReturn = CType(theTaxReturn, IELTaxReturn)
            Me.Connection = IELTax.FileConnection
            Me.EntityID = IELTax.EntityID
        End If
    End Sub
    ''' <summary>
    ''' Returns the filled document description for report row QID, or Nothing when the current tax
    ''' year has no template. Field values are added by name, and the PDF layer matches those names
    ''' to the template's fields.
    ''' </summary>
    Private Function PrintDocument(ByVal QID As Integer) As PDFClass.PrintDocumentInfo
        ' Demo mode is read once here. It is stored on the document only for non-IEL hosts,
        ' because the IEL branch sets evaluation to False.
        Dim bEvaluation As Boolean = MyIsDemo
        Dim watermarkINFO As String = My.Settings.WatermarkINFO
        Dim EFSigned As String = ""
        If My.Settings.UseWatermarkINFO = False Then watermarkINFO = ""
        Dim PDFfolder As String
        If MyHostType = ReturnType.ANNUAL Then
            ' The annual host keeps its templates under the INFO folder. The last "ANN" in the
            ' application path is replaced, so "...\ANN" becomes "...\INFO\Templates".
            PDFfolder = VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath.ToString, "INFO") & "\Templates"
        Else
            ' Other hosts read templates from a Templates folder directly under the application
            ' path.
            PDFfolder = MyApplicationPath.ToString & "\Templates"
        End If
        Dim doc As PDFClass.PrintDocumentInfo = Nothing
        Dim ta_Form As New dsClientDataTableAdapters.tblF4805_rptTableAdapter
        Dim ds As New dsClientData
        Dim Divider As New DivideByFields
        Dim F4805rptd As New PDFClass.PrintDocumentInfo
        ta_Form.Connection = Me.Connection
        ' The adapter's connection must be set before Fill, because the query runs against the
        ' return's open data file.
        ta_Form.Fill(ds.tblF4805_rpt, QID)

        ' Only the first row is used. If the fill returned no rows, Rows(0) throws.
        Dim row As dsClientData.tblF4805_rptRow = CType(ds.tblF4805_rpt.Rows(0), dsClientData.tblF4805_rptRow)
        ' setvals writes the combined address and formatted ID into the row before the dataset is
        ' divided below, so those computed columns reach the PDF data.
        setvals(row)
        SetPar(F4805rptd, "TaxYear", MyCurrentTaxYear)

        ' The withheld-amount field is skipped for a 6A form; every other type gets it as text.
        If row.TypeOf480 <> DataLayer.FormType.F4806A Then
            SetPar(F4805rptd, "F4805AmountWithheld1", CStr(row.F4805AmountWithheld))
        End If
        SetPar(F4805rptd, "TypeOf480c", CStr(row.TypeOf480))
        SetPar(F4805rptd, "TypeofBusiness", CStr(row.CompanyTypeofBusiness))
        SetPar(F4805rptd, "CompanyTypeofBusiness1", CStr(row.CompanyTypeofBusiness))
        ' At most one form-type box is marked with X. Types 5, 6 and 7 reach cases that set
        ' nothing, and an unlisted value leaves every box blank.
        Select Case row.TypeOf480
            Case DataLayer.FormType.F4806A
                SetPar(F4805rptd, "Typeof480c6A", "X")
            Case DataLayer.FormType.F4806B
                SetPar(F4805rptd, "Typeof480c6B", "X")
            Case DataLayer.FormType.F4806C
                SetPar(F4805rptd, "Typeof480c6C", "X")
            Case DataLayer.FormType.F4806D
                SetPar(F4805rptd, "Typeof480c6D", "X")
            Case 5

            Case 6

            Case 7

            Case DataLayer.FormType.F4807C
                SetPar(F4805rptd, "Typeof480c7C", "X")
            Case DataLayer.FormType.F4807D
                SetPar(F4805rptd, "Typeof480c7D", "X")
        End Select
        ' Business-type codes map to taxpayer-type boxes differently by host. For IEL, 2 and 6
        ' mark other, 3 corporation and 5 trust. Elsewhere, 2 marks corporation, 3 and 5 other,
        ' and 6 trust. Codes 1 and 4 mark individual and partnership in both, so code 3 marks
        ' TPTypeCorp for IEL but TPTypeOther otherwise.
        If MyHostType = ReturnType.IEL Then
            Select Case row.CompanyTypeofBusiness
                Case 1
                    SetPar(F4805rptd, "TPTypeIndi", "X")
                Case 2, 6
                    SetPar(F4805rptd, "TPTypeOther", "X")
                Case 3
                    SetPar(F4805rptd, "TPTypeCorp", "X")
                Case 4
                    SetPar(F4805rptd, "TPTypePartner", "X")
                Case 5
                    SetPar(F4805rptd, "TPTypeTrust", "X")
            End Select
        Else
            Select Case row.CompanyTypeofBusiness
                Case 1
                    SetPar(F4805rptd, "TPTypeIndi", "X")
                Case 2
                    SetPar(F4805rptd, "TPTypeCorp", "X")
                Case 3, 5
                    SetPar(F4805rptd, "TPTypeOther", "X")
                Case 4
                    SetPar(F4805rptd, "TPTypePartner", "X")
                Case 6
                    SetPar(F4805rptd, "TPTypeTrust", "X")
            End Select
        End If
        ' The report table is turned into the document's data by DivideByFields. This runs after
        ' setvals has changed the row, so the computed address and ID columns are included.
        F4805rptd.data = Divider.CreateDividedDS(ds, ds.tblF4805_rpt.TableName)
        ' Non-IEL hosts take the amended and duplicate marks from flags on the row itself. IEL
        ' hosts derive the amended mark from the submission queries in the Else branch.
        If MyHostType <> ReturnType.IEL Then
            'Amended
            If row.F4805Amended Then
                SetPar(F4805rptd, "Amended", "X")
            End If
            'Duplicate
            If row.F4805Duplicate Then
                SetPar(F4805rptd, "Duplicate", "X")
            End If
            If row.F4805Amended Then
                ' Day and month come from parsing the row's text and are padded to two digits, and
                ' the year is the text's last two characters. Under a month/day culture,
                ' "3/7/2011" gives day 07, month 03 and year 11.
                SetPar(F4805rptd, "AmendedDateDay", Format(DateTime.Parse(row.AmendedDate).Day, "00"))
                SetPar(F4805rptd, "AmendedDateMonth", Format(DateTime.Parse(row.AmendedDate).Month, "00"))
                SetPar(F4805rptd, "AmendedDateYear", Right(row.AmendedDate, 2))
            End If
            F4805rptd.evaluation = bEvaluation
            ' The watermark setting is written only outside demo mode.
            If F4805rptd.evaluation = False Then
                If My.Settings.UseWatermarkINFO = True Then
                    SetPar(F4805rptd, "Watermark", My.Settings.WatermarkINFO)
                End If
            End If

        Else
            SetPar(F4805rptd, "VALRENO", "")
            ' IEL output is never marked as an evaluation copy, whatever the demo setting.
            F4805rptd.evaluation = False

            ' Each form family has five adapters: two count queries, two submission-count queries
            ' and an amended-date query. Together they feed the four counters and the amended date
            ' below. All of them must receive the return's connection before any Fill.
            Dim ta_F4806XEF As New dsClientDataTableAdapters.tblF4806XEFTableAdapter
            Dim ta_F4806XCEF As New dsClientDataTableAdapters.tblF4806XcEFTableAdapter
            Dim ta_F4806XAll As New dsClientDataTableAdapters.tblF4806XAllTableAdapter
            Dim ta_F4806XcAll As New dsClientDataTableAdapters.tblF4806XcAllTableAdapter
            Dim ta_6X_Amended As New dsClientDataTableAdapters.tblF4806XAmendedDateTableAdapter

            Dim ta_F4807CEF As New dsClientDataTableAdapters.tblF4807CEFTableAdapter
            Dim ta_F4807cCEF As New dsClientDataTableAdapters.tblF4807cCEFTableAdapter
            Dim ta_F4807CAll As New dsClientDataTableAdapters.tblF4807CAllTableAdapter
            Dim ta_F4807CcAll As New dsClientDataTableAdapters.tblF4807CcAllTableAdapter
            Dim ta_7C_Amended As New dsClientDataTableAdapters.tblF4807CAmendedDateTableAdapter

            Dim ta_F4807DEF As New dsClientDataTableAdapters.tblF4807DEFTableAdapter
            Dim ta_F4807DcEF As New dsClientDataTableAdapters.tblF4807DcEFTableAdapter
            Dim ta_F4807DAll As New dsClientDataTableAdapters.tblF4807DAllTableAdapter
            Dim ta_F4807DcAll As New dsClientDataTableAdapters.tblF4807DcAllTableAdapter
            Dim ta_7D_Amended As New dsClientDataTableAdapters.tblF4807DAmendedDateTableAdapter

            ' Counters start at zero so that a query returning no rows still gives a defined
            ' value. A zero submission count alone is enough to select the not-filed watermark.
            Dim PreparerZeroCount As Integer = 0
            Dim SecondPreparerZeroCount As Integer = 0
            Dim PreparerSubmissionCount As Integer = 0
            Dim PreparerSubmissionCountSec As Integer = 0
            ' Both dates default to 1/1/1900 so that a missing or non-date result loses the
            ' later-date comparison to any real date.
            Dim ElectronicDate As Date = CDate("1/1/1900")
            Dim EFiledDate As Date = CDate("1/1/1900")
            Dim SignedDate As Date
            Dim AmendedDate As DateTime

            ta_F4806XAll.Connection = Me.Connection
            ta_F4806XcAll.Connection = Me.Connection
            ta_F4806XEF.Connection = Me.Connection
            ta_F4806XCEF.Connection = Me.Connection
            ta_6X_Amended.Connection = Me.Connection
            ta_F4807CAll.Connection = Me.Connection
            ta_F4807CcAll.Connection = Me.Connection
            ta_F4807CEF.Connection = Me.Connection
            ta_F4807cCEF.Connection = Me.Connection
            ta_7C_Amended.Connection = Me.Connection
            ta_F4807DAll.Connection = Me.Connection
            ta_F4807DcAll.Connection = Me.Connection
            ta_F4807DEF.Connection = Me.Connection
            ta_F4807DcEF.Connection = Me.Connection
            ta_7D_Amended.Connection = Me.Connection
            ' The 6A to 6D forms share one set of adapters and differ in the code argument, which
            ' matches what Get6XFormtype returns for the same type. 7C and 7D have their own
            ' adapters that take no code, and types 5 to 7 fill nothing here.
            Select Case row.TypeOf480
                Case DataLayer.FormType.F4806A
                    ta_F4806XAll.Fill(ds.tblF4806XAll, Me.EntityID, "2")
                    ta_F4806XcAll.Fill(ds.tblF4806XcAll, "2")
                    ta_F4806XEF.Fill(ds.tblF4806XEF, "2", Me.EntityID)
                    ta_F4806XCEF.Fill(ds.tblF4806XcEF, "2")
                    ta_6X_Amended.Fill(ds.tblF4806XAmendedDate, "2")
                Case DataLayer.FormType.F4806B
                    ta_F4806XAll.Fill(ds.tblF4806XAll, Me.EntityID, "3")
                    ta_F4806XcAll.Fill(ds.tblF4806XcAll, "3")
                    ta_F4806XEF.Fill(ds.tblF4806XEF, "3", Me.EntityID)
                    ta_F4806XCEF.Fill(ds.tblF4806XcEF, "3")
                    ta_6X_Amended.Fill(ds.tblF4806XAmendedDate, "3")
                Case DataLayer.FormType.F4806C
                    ta_F4806XAll.Fill(ds.tblF4806XAll, Me.EntityID, "5")
                    ta_F4806XcAll.Fill(ds.tblF4806XcAll, "5")
                    ta_F4806XEF.Fill(ds.tblF4806XEF, "5", Me.EntityID)
                    ta_F4806XCEF.Fill(ds.tblF4806XcEF, "5")
                    ta_6X_Amended.Fill(ds.tblF4806XAmendedDate, "5")
                Case DataLayer.FormType.F4806D
                    ta_F4806XAll.Fill(ds.tblF4806XAll, Me.EntityID, "X")
                    ta_F4806XcAll.Fill(ds.tblF4806XcAll, "X")
                    ta_F4806XEF.Fill(ds.tblF4806XEF, "X", Me.EntityID)
                    ta_F4806XCEF.Fill(ds.tblF4806XcEF, "X")
                    ta_6X_Amended.Fill(ds.tblF4806XAmendedDate, "X")
                Case 5

                Case 6

                Case 7

                Case DataLayer.FormType.F4807C
                    ta_F4807CAll.Fill(ds.tblF4807CAll, Me.EntityID)
                    ta_F4807CcAll.Fill(ds.tblF4807CcAll)
                    ta_F4807CEF.Fill(ds.tblF4807CEF, Me.EntityID)
                    ta_F4807cCEF.Fill(ds.tblF4807cCEF)
                    ta_7C_Amended.Fill(ds.tblF4807CAmendedDate)
                Case DataLayer.FormType.F4807D
                    ta_F4807DAll.Fill(ds.tblF4807DAll, Me.EntityID)
                    ta_F4807DcAll.Fill(ds.tblF4807DcAll)
                    ta_F4807DEF.Fill(ds.tblF4807DEF, Me.EntityID)
                    ta_F4807DcEF.Fill(ds.tblF4807DcEF)
                    ta_7D_Amended.Fill(ds.tblF4807DAmendedDate)
            End Select
            ' Values from 1 up to 7 use the 6X date and count tables, and 7C has its own branch.
            ' Any other value, 7D included, falls through to the 7D tables.
            If row.TypeOf480 >= 1 And row.TypeOf480 < 8 Then
                'Fill EFDate for 6X
                Dim ta_6XEFDate As New dsClientDataTableAdapters.F4806XEFDateTableAdapter
                Dim ta_6XCEFDate As New dsClientDataTableAdapters.F4806XCEFDateTableAdapter
                ta_6XEFDate.Connection = Me.Connection
                ta_6XCEFDate.Connection = Me.Connection
                ta_6XEFDate.Fill(ds.F4806XEFDate, Get6XFormtype(row.TypeOf480))
                ta_6XCEFDate.Fill(ds.F4806XCEFDate, Get6XFormtype(row.TypeOf480))
                ' For each query, only the first cell of the first row is read, and it is used
                ' only when it parses as a date.
                If ds.F4806XEFDate.Rows.Count > 0 Then
                    If IsDate(ds.F4806XEFDate.Rows(0).Item(0)) Then
                        ElectronicDate = CDate(ds.F4806XEFDate.Rows(0).Item(0))
                    End If
                End If
                If ds.F4806XCEFDate.Rows.Count > 0 Then
                    If IsDate(ds.F4806XCEFDate.Rows(0).Item(0)) Then
                        EFiledDate = CDate(ds.F4806XCEFDate.Rows(0).Item(0))
                    End If
                End If
                If ds.tblF4806XAll.Rows.Count > 0 Then
                    PreparerZeroCount = ds.tblF4806XAll.Rows(0).Item(0)
                End If
                ' The amended date is read only when the second count query returned a row. That
                ' read indexes the amended-date table's first row directly, so that table must
                ' also have a row.
                If ds.tblF4806XcAll.Rows.Count > 0 Then
                    SecondPreparerZeroCount = ds.tblF4806XcAll.Rows(0).Item(0)
                    If IsDate(ds.tblF4806XAmendedDate.Rows(0).Item(0)) Then
                        AmendedDate = ds.tblF4806XAmendedDate.Rows(0).Item(0)
                        SetPar(F4805rptd, "AmendedDateDay", Format(DateTime.Parse(AmendedDate).Day, "00"))
                        SetPar(F4805rptd, "AmendedDateMonth", Format(DateTime.Parse(AmendedDate).Month, "00"))
                        SetPar(F4805rptd, "AmendedDateYear", Right(AmendedDate, 2))
                    End If
                End If
                If ds.tblF4806XEF.Rows.Count > 0 Then
                    PreparerSubmissionCount = ds.tblF4806XEF.Rows(0).Item(0)
                End If
                If ds.tblF4806XcEF.Rows.Count > 0 Then
                    PreparerSubmissionCountSec = ds.tblF4806XcEF.Rows(0).Item(0)
                End If
            ElseIf row.TypeOf480 = DataLayer.FormType.F4807C Then
                'Fill Efdate for 7C
                Dim ta_7CEFDate As New dsClientDataTableAdapters.F4807CEFDateTableAdapter
                Dim ta_7cCEFDate As New dsClientDataTableAdapters.F4807CcEFDateTableAdapter

                ta_7CEFDate.Connection = Me.Connection
                ta_7cCEFDate.Connection = Me.Connection
                ' The 7C date queries take no form code. The rest of this branch repeats the 6X
                ' steps with the 7C tables.
                ta_7CEFDate.Fill(ds.F4807CEFDate)
                ta_7cCEFDate.Fill(ds.F4807CcEFDate)

                If ds.F4807CEFDate.Rows.Count > 0 Then
                    If IsDate(ds.F4807CEFDate.Rows(0).Item(0)) Then
                        ElectronicDate = CDate(ds.F4807CEFDate.Rows(0).Item(0))
                    End If
                End If
                If ds.F4807CcEFDate.Rows.Count > 0 Then
                    If IsDate(ds.F4807CcEFDate.Rows(0).Item(0)) Then
                        EFiledDate = CDate(ds.F4807CcEFDate.Rows(0).Item(0))
                    End If
                End If
                If ds.tblF4807CAll.Rows.Count > 0 Then
                    PreparerZeroCount = ds.tblF4807CAll.Rows(0).Item(0)
                End If
                If ds.tblF4807CcAll.Rows.Count > 0 Then
                    SecondPreparerZeroCount = ds.tblF4807CcAll.Rows(0).Item(0)
                    If IsDate(ds.tblF4807CAmendedDate.Rows(0).Item(0)) Then
                        AmendedDate = ds.tblF4807CAmendedDate.Rows(0).Item(0)
                        SetPar(F4805rptd, "AmendedDateDay", Format(DateTime.Parse(AmendedDate).Day, "00"))
                        SetPar(F4805rptd, "AmendedDateMonth", Format(DateTime.Parse(AmendedDate).Month, "00"))
                        SetPar(F4805rptd, "AmendedDateYear", Right(AmendedDate, 2))
                    End If
                End If
                If ds.tblF4807CEF.Rows.Count > 0 Then
                    PreparerSubmissionCount = ds.tblF4807CEF.Rows(0).Item(0)
                End If
                If ds.tblF4807cCEF.Rows.Count > 0 Then
                    PreparerSubmissionCountSec = ds.tblF4807cCEF.Rows(0).Item(0)
                End If
            Else
                'Fill Efdate for 7D
                Dim ta_7DEFDate As New dsClientDataTableAdapters.F4807DEFDateTableAdapter
                Dim ta_7DcEFDate As New dsClientDataTableAdapters.F4807DcEFDateTableAdapter

                ta_7DEFDate.Connection = Me.Connection
                ta_7DcEFDate.Connection = Me.Connection
                ' The 7D date queries take no form code. The rest of this branch repeats the 6X
                ' steps with the 7D tables.
                ta_7DEFDate.Fill(ds.F4807DEFDate)
                ta_7DcEFDate.Fill(ds.F4807DcEFDate)

                If ds.F4807DEFDate.Rows.Count > 0 Then
                    If IsDate(ds.F4807DEFDate.Rows(0).Item(0)) Then
                        ElectronicDate = CDate(ds.F4807DEFDate.Rows(0).Item(0))
                    End If
                End If
                If ds.F4807DcEFDate.Rows.Count > 0 Then
                    If IsDate(ds.F4807DcEFDate.Rows(0).Item(0)) Then
                        EFiledDate = CDate(ds.F4807DcEFDate.Rows(0).Item(0))
                    End If
                End If
                If ds.tblF4807DAll.Rows.Count > 0 Then
                    PreparerZeroCount = ds.tblF4807DAll.Rows(0).Item(0)
                End If

                If ds.tblF4807DcAll.Rows.Count > 0 Then
                    SecondPreparerZeroCount = ds.tblF4807DcAll.Rows(0).Item(0)
                    If IsDate(ds.tblF4807DAmendedDate.Rows(0).Item(0)) Then
                        AmendedDate = ds.tblF4807DAmendedDate.Rows(0).Item(0)
                        SetPar(F4805rptd, "AmendedDateDay", Format(DateTime.Parse(AmendedDate).Day, "00"))
                        SetPar(F4805rptd, "AmendedDateMonth", Format(DateTime.Parse(AmendedDate).Month, "00"))
                        SetPar(F4805rptd, "AmendedDateYear", Right(AmendedDate, 2))
                    End If
                End If
                If ds.tblF4807DEF.Rows.Count > 0 Then
                    PreparerSubmissionCount = ds.tblF4807DEF.Rows(0).Item(0)
                End If
                If ds.tblF4807DcEF.Rows.Count > 0 Then
                    PreparerSubmissionCountSec = ds.tblF4807DcEF.Rows(0).Item(0)
                End If
            End If

            ' The not-filed watermark is chosen when nothing was submitted or when either
            ' submission count differs from its matching count. The filed-and-signed text is set
            ' only when both pairs match and the first count is nonzero. For example, counts 3 and
            ' 3 with second counts 1 and 0 still give the watermark.
            If PreparerSubmissionCount = 0 Or PreparerSubmissionCount <> PreparerZeroCount Or PreparerSubmissionCountSec <> SecondPreparerZeroCount Then
                SetPar(F4805rptd, "WatermarkIEL", My.Resources.ReportsAndMessages.ReportWatermarkNoEF)
            Else
                SetPar(F4805rptd, "EFSigned", My.Resources.ReportsAndMessages.ReportEFiledSigned)
                ' The signed date is the later of the two electronic dates, with the time dropped
                ' by the short-date round trip. A tie takes EFiledDate, and if both kept their
                ' defaults, 1/1/1900 is printed.
                If ElectronicDate > EFiledDate Then
                    SignedDate = CDate(ElectronicDate.ToShortDateString)
                Else
                    SignedDate = CDate(EFiledDate.ToShortDateString)
                End If
                ' CStr writes the date in the current culture's short date format.
                SetPar(F4805rptd, "F4805Date", CStr(SignedDate))
            End If
            ' For IEL, a nonzero second count marks the form amended, whether or not the filed
            ' mark was set.
            If SecondPreparerZeroCount > 0 Then
                SetPar(F4805rptd, "Amended", "X")
            End If
        End If
        Dim TaxYear As String = MyCurrentTaxYear
        ' TaxYear is a string compared with integer cases and converted at run time. For a year
        ' with no case, a message is shown and Nothing is returned.
        Select Case TaxYear
            Case 2010
                ' Each supported year has its own template file in PDFfolder, so supporting a new
                ' year needs a new case here.
                F4805rptd.template = PDFfolder & "\F4805_Rev0710.pdf"
            Case 2011
                F4805rptd.template = PDFfolder & "\F4805_Rev0911.pdf"
            Case Else
                MsgBox("This form is not avalilable yet.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                Return Nothing
        End Select

        Return F4805rptd
    End Function

    ''' <summary>
    ''' Maps a 6A to 6D form type to the code the 6X date queries filter on. The same codes are
    ''' passed literally to the 6X Fill calls above, so a change here must be made there as well.
    ''' </summary>
    Private Function Get6XFormtype(ByVal Type As Integer) As Char
        Select Case Type
            Case DataLayer.FormType.F4806A
                Return "2"
            Case DataLayer.FormType.F4806B
                Return "3"
            Case DataLayer.FormType.F4806C
                Return "5"
            Case DataLayer.FormType.F4806D
                Return "X"
        End Select
    End Function
    Private Sub setvals(ByVal row As dsClientData.tblF4805_rptRow)
        Try
            row.PostalAddress = row.CompanyPostalAddress1
            If row.CompanyPostalAddress2.Length > 1 Then
                row.PostalAddress &= ", " & row.CompanyPostalAddress2
            End If
            If row.CompanyPostalCity.Length > 1 Then
                row.PostalAddress &= " " & row.CompanyPostalCity
            End If
            If row.CompanyPostalState.Length > 1 Then
                row.PostalAddress &= ", " & row.CompanyPostalState
            End If
        Catch
        End Try
        Try
            ' The ID is written as its first two characters, a dash, and its last seven, so
            ' 660123456 becomes 66-0123456.
            row.CompanyIDNumber1 = Left(row.CompanyIDNumber, 2) & "-" & Right(row.CompanyIDNumber, 7)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Every PDF field value set in PrintDocument goes through here into the document's parameter
    ''' collection, keyed by field name.
    ''' </summary>
    Public Sub SetPar(ByRef doc As PDFClass.PrintDocumentInfo, ByVal parameterName As String, ByVal ParameterValue As String)
        doc.parameters.Add(parameterName, ParameterValue)
    End Sub
    ''' <summary>
    ''' Builds the document for QID and hands it to a new PDFManager for the requested action. When
    ''' PrintDocument returns Nothing because the year has no template, nothing is printed or saved.
    ''' The manager reports errors through returnedException rather than by throwing, so that
    ''' property is checked after each AddDocument and after the action.
    ''' </summary>
    Public Sub PrintOrSave(ByVal Action As PDFAction, ByVal QID As Integer)
        Dim PDFManager As New PDFClass.PDFManager
        Dim docs As New Dictionary(Of String, PDFClass.PrintDocumentInfo)
        Dim doc As PDFClass.PrintDocumentInfo = Nothing
        doc = PrintDocument(QID)
        If doc Is Nothing Then Exit Sub
        If doc IsNot Nothing Then
            ' The dictionary holds this one document under a fixed key.
            docs.Add("GARMEVEL-Withholding", doc)
        End If
        For Each x As PDFClass.PrintDocumentInfo In docs.Values
            PDFManager.AddDocument(x)
            If PDFManager.returnedException IsNot Nothing Then MyErrorHandler(PDFManager.returnedException)
        Next
        ' An action other than Print, Preview or Save adds the document but does nothing further
        ' with it.
        Select Case Action
            Case PDFAction.Print
                PDFManager.Print()
            Case PDFAction.Preview
                PDFManager.Preview()
            Case PDFAction.Save
                PDFManager.Save()
        End Select
        If PDFManager.returnedException IsNot Nothing Then MyErrorHandler(PDFManager.returnedException)
    End Sub
End Class
