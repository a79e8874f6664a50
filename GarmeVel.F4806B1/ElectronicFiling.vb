' Builds the fixed-width electronic filing text for every 480.6B.1 form stored for one entity. It
' can return that text to the caller (CreateDiskIEL) or write it to a file in a folder the user
' picks (CreateDisk). Both paths follow the same order: ValidF4806B1 checks the report rows, each
' row is rendered by Load4806B1_Specification into the shared theFileString buffer, and
' InsertEFConfirmRecord then logs record counts and tax totals. The constructor must run first
' because it takes the connection and entity id from the host tax return. Only CreateDisk marks
' the forms as e-filed afterwards.
Imports VALRENO.Utilities
Imports VALRENO.Utilities.Constants
Imports System.Data.OleDb
Imports System.Text
Imports System.Globalization
Imports System.Windows.Forms

''' <summary>
''' Depends on the global MyHostType and MyCurrentTaxYear, so an instance reflects whichever host
''' and year are current when it is built.
''' </summary>
Public Class ElectronicFiling
    Public FormType As Integer
    ''' <summary>
    ''' Output buffer shared by the two Create methods and Load4806B1_Specification. Each Create
    ''' method replaces it before its loop, so records from an earlier run never carry over.
    ''' </summary>
    Private theFileString As StringBuilder
    ''' <summary>
    ''' Supplies FillBlanks, FillCurrency and CleanString, which turn each value into a fixed-width
    ''' field of the record.
    ''' </summary>
    Private Utilities As New VALRENO.Utilities.Functions
    Private TaxReturn As Object
    Private Connection As OleDbConnection
    Private EntityID As Integer
    ''' <summary>
    ''' Selects the English or Spanish text in GetTextLanguage. It can only become False through the
    ''' IEL branch of the constructor.
    ''' </summary>
    Private ENGLanguage As Boolean = True
    ''' <summary>
    ''' The argument must be the return type that matches MyHostType. DirectCast throws
    ''' InvalidCastException on a mismatch, so no field is set.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        ' Every branch pulls the same two values, the file connection and the entity id, which all
        ' later adapter calls use.
        If MyHostType = ReturnType.ANNUAL Then
            Dim TR As AnnualTaxReturn = DirectCast(theTaxReturn, AnnualTaxReturn)
            Connection = TR.FileConnection
            EntityID = TR.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim TR As InformativeTaxReturn = DirectCast(theTaxReturn, InformativeTaxReturn)
            Connection = TR.FileConnection
            EntityID = TR.EntityID
        Else
            Dim TR As IELTaxReturn = DirectCast(theTaxReturn, IELTaxReturn)
            Connection = TR.FileConnection
            EntityID = TR.EntityID
            ' Only the IEL host checks the UI language, and any English culture, "en-US" too,
            ' gives English. The other hosts keep the
            ' English default.
            ENGLanguage = IIf(CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

    End Sub

    ''' <summary>
    ''' Builds the same filing text as CreateDisk but returns it instead of writing a file. It shows
    ''' no demo check, no confirmation and no folder dialog, and its messages go through
    ''' GetTextLanguage. It logs through InsertEFConfirmRecord but never calls
    ''' UpdateEfiledtoTrueState.
    ''' </summary>
    Public Function CreateDiskIEL() As String

        ' Substring(2, 2) takes the last two digits of a four-character year, so "2023" gives
        ' F4806B1Y23.txt. The year must have at least four characters or Substring throws.
        Dim FileName As String = "F4806B1Y" & MyCurrentTaxYear.Substring(2, 2) & ".txt"
        Dim theFinalFileName As String = Nothing

        ' ValidF4806B1 returns True when there are no rows. In that case the zero-row check below
        ' stops the run, and the user sees a second message.
        If Not ValidF4806B1() Then
            Return False
        End If

        theFinalFileName = FileName

        Dim theData As New dsClientData
        Dim theRptF4806B1Adapter As New dsClientDataTableAdapters.tblRptF4806B1TableAdapter
        Dim theF4806B1Adapter As New dsClientDataTableAdapters.tblF4806B1TableAdapter
        Dim theProgressBar As VALRENO.Utilities.ProgressBar

        theRptF4806B1Adapter.Connection = Connection
        theF4806B1Adapter.Connection = Connection

        Try
            ' The report rows are filled by entity id and feed both validation and output, so the
            ' file and the validation see the same data.
            theRptF4806B1Adapter.Fill(theData.tblRptF4806B1, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        If theData.tblRptF4806B1.Rows.Count = 0 Then
            MsgBox(GetTextLanguage("You don't have any F4806B1 forms created!", "No tiene formas creadas!"), vbCritical, My.Settings.MsgBoxTitle)
            Return False
        End If

        ' The bar's maximum is the row count plus two. The loop adds one step per record and one
        ' more before logging.
        theProgressBar = New VALRENO.Utilities.ProgressBar(GetTextLanguage("Electronic Filing", "Radicación Electrónica"), 0, theData.tblRptF4806B1.Rows.Count + 2, 1)
        theProgressBar.Show()

        Try

            ' The buffer must be reset here, before any call to Load4806B1_Specification, which
            ' only appends.
            theFileString = New System.Text.StringBuilder("")


            For Each theRecord As dsClientData.tblRptF4806B1Row In theData.tblRptF4806B1.Rows
                Load4806B1_Specification(theRecord)
                theProgressBar.IncreaseProgress()
                ' Each record is followed by a line terminator, the last record included, so three
                ' forms give three lines.
                theFileString.AppendLine()
            Next

            theProgressBar.IncreaseProgress()
            ' Any exception from logging lands in the Catch below, and the text is then not
            ' returned.
            InsertEFConfirmRecord()

            theProgressBar.Close()

            Return theFileString.ToString

        Catch ex As Exception
            theProgressBar.Close()
            MyErrorHandler(ex)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Interactive file export. It checks the demo flag, asks for confirmation, validates, asks for
    ''' a folder, replaces an existing file of the same name, writes the records, logs totals and
    ''' then marks the entity's forms as e-filed. Each early exit returns False without touching the
    ''' database.
    ''' </summary>
    Public Function CreateDisk() As Boolean

        ' The name follows the same two-digit-year rule as CreateDiskIEL, for example year "2024"
        ' gives F4806B1Y24.txt.
        Dim FileName As String = "F4806B1Y" & MyCurrentTaxYear.Substring(2, 2) & ".txt"
        Dim theFinalFileName As String = Nothing
        ' The demo check runs before validation and before any dialog, so a demo install never
        ' reads data here.
        If MyIsDemo Then
            MsgBox("This feature is not available in DEMO version.", vbCritical + vbOKOnly, My.Settings.MsgBoxTitle)
            Return False
        End If
        If MsgBox("Are you sure you want to create the Electronic Filing?", vbQuestion + vbYesNo, My.Settings.MsgBoxTitle) = vbNo Then Return False

        ' Validation runs before the folder is chosen, so an invalid data set never prompts for a
        ' location.
        If Not ValidF4806B1() Then
            Return False
        End If

        theFinalFileName = FileName

        Dim theFolder As New System.Windows.Forms.FolderBrowserDialog
        ' Cancelling the folder dialog exits before any file or database change.
        If theFolder.ShowDialog = DialogResult.Cancel Then Return False

        Dim theFileName As String = System.IO.Path.Combine(theFolder.SelectedPath, theFinalFileName)

        ' Only the single file with the computed name is checked and deleted.
        If IO.File.Exists(theFileName) Then
            Dim theResult As MsgBoxResult = MsgBox(String.Format("Informative Returns has detected files on {0}. If you proceed all files on {0} will be DELETED. Do you want to continue?", System.IO.Path.GetDirectoryName(theFileName)), MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle)
            If theResult = MsgBoxResult.Yes Then
                Try
                    ' A failed delete is ignored. The StreamWriter below opens with append set to
                    ' False, which overwrites an existing file in any case.
                    System.IO.File.Delete(theFileName)
                Catch
                End Try
            Else
                Return False
            End If
        End If

        Dim theData As New dsClientData
        Dim theRptF4806B1Adapter As New dsClientDataTableAdapters.tblRptF4806B1TableAdapter
        Dim theF4806B1Adapter As New dsClientDataTableAdapters.tblF4806B1TableAdapter
        Dim theProgressBar As VALRENO.Utilities.ProgressBar

        theRptF4806B1Adapter.Connection = Connection
        theF4806B1Adapter.Connection = Connection

        Try
            ' A fill failure is reported and ends the export before the progress bar exists, so
            ' the bar never needs closing on this path.
            theRptF4806B1Adapter.Fill(theData.tblRptF4806B1, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        If theData.tblRptF4806B1.Rows.Count = 0 Then
            MsgBox("You don't have any F4806B1 forms created!", vbCritical, My.Settings.MsgBoxTitle)
            Return False
        End If

        ' The same range as in CreateDiskIEL: one step per record plus the step taken before
        ' writing.
        theProgressBar = New VALRENO.Utilities.ProgressBar("Electronic Filing", 0, theData.tblRptF4806B1.Rows.Count + 2, 1)
        theProgressBar.Show()

        Try

            theFileString = New System.Text.StringBuilder("")


            For Each theRecord As dsClientData.tblRptF4806B1Row In theData.tblRptF4806B1.Rows
                Load4806B1_Specification(theRecord)
                theProgressBar.IncreaseProgress()
                theFileString.AppendLine()
            Next

            theProgressBar.IncreaseProgress()
            ' The whole text is built in memory first and written in one call, so a failure while
            ' rendering any record leaves no partial file.
            Dim theFile As New IO.StreamWriter(theFileName, False)
            theFile.Write(theFileString.ToString)
            theFile.Close()
            ' The log row is inserted only after the file is closed, so an exception while writing
            ' skips both the log and the e-filed update.
            InsertEFConfirmRecord()

        Catch ex As Exception
            theProgressBar.Close()
            MyErrorHandler(ex)
            Return False
        End Try

        theProgressBar.Close()

        Try
            ' This runs last, after the file and log exist. If it fails, the method returns False
            ' even though the file was written and logged.
            theF4806B1Adapter.UpdateEfiledtoTrueState(Date.Now, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try


        MsgBox("Electronic file creation was successful.", vbOKOnly + vbInformation, My.Settings.MsgBoxTitle)
        Return True

    End Function

    ''' <summary>
    ''' Writes one summary row to the electronic filing log. It counts the entity's 480.6B.1 records
    ''' and sums their paid and withheld totals, reading tblF4806B1 rather than the report table
    ''' used for the file. It has no Try block, so its exceptions go to the caller.
    ''' </summary>
    Private Sub InsertEFConfirmRecord()
        Dim theTaxPaidTotal As Decimal = 0
        Dim theTaxWithTotal As Decimal = 0
        Dim theRecordCounter As Integer = 0

        Dim theF4806B1Adapter As New dsClientDataTableAdapters.tblF4806B1TableAdapter
        Dim theData As New dsClientData
        Dim theEFLogAdapter As New dsClientDataTableAdapters.tblElectronicFilingLogTableAdapter

        theEFLogAdapter.Connection = Connection
        theF4806B1Adapter.Connection = Connection
        ' The adapter is refilled here instead of reusing the caller's data, so the log reflects
        ' the table as it is at this moment.
        theF4806B1Adapter.Fill(theData.tblF4806B1, EntityID)

        Dim theFormCode As String = ""

        theFormCode = "480.6B.1"

        ' For example, two forms with TaxPaidTotal 100.00 and 250.50 log 350.50 and a count of 2.
        ' With no rows, the count and both sums stay 0.
        For Each dr As dsClientData.tblF4806B1Row In theData.tblF4806B1
            theTaxPaidTotal += dr.TaxPaidTotal
            theTaxWithTotal += dr.TaxWithTotal
            theRecordCounter += 1
        Next

        ' Date and time are stored as separate strings in the current culture's short formats. The
        ' literal 0 and the form code fill the last two columns.
        theEFLogAdapter.Insert(EntityID, theRecordCounter, theTaxPaidTotal, theTaxWithTotal, Date.Now.ToShortDateString, Date.Now.ToShortTimeString, 0, theFormCode)

    End Sub

    ''' <summary>
    ''' Returns the English text unless ENGLanguage is False.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage = True Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

    ''' <summary>
    ''' Checks each report row for required company data and matching totals. One error row is
    ''' collected per failing record, and the collection is shown as a report. Returns True when
    ''' nothing failed or there are no forms. After showing the report it reaches End Function
    ''' without a Return, so it yields the Boolean default False and both callers stop.
    ''' </summary>
    Public Function ValidF4806B1() As Boolean
        Dim theData As New dsClientData
        Dim Utilities As New VALRENO.Utilities.Functions
        Dim theF4806B1Adapter As New dsClientDataTableAdapters.tblRptF4806B1TableAdapter
        Dim TheF4806B1PAdapter As New dsClientDataTableAdapters.tblF4806B1TableAdapter
        Dim errCount As Integer
        Dim theFormProgram As String = "8"

        Dim theErrorDT As New dsImport.tblImportErrorDataTable
        Dim theErrorRow As dsImport.tblImportErrorRow
        theF4806B1Adapter.Connection = Connection
        TheF4806B1PAdapter.Connection = Connection

        ' A fill error is not caught here; it goes to the caller, which at that point is outside
        ' its own Try blocks.
        theF4806B1Adapter.Fill(theData.tblRptF4806B1, EntityID)

        ' Zero forms counts as valid, so the caller's own empty check decides what happens next.
        If theData.tblRptF4806B1.Rows.Count = 0 Then
            MsgBox(GetTextLanguage("You have not created any forms 480.6B.1", "Usted no tiene la forma 48006B1 creada."), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            Return True
        End If

        Dim recCounter As Integer = 0
        Dim theProgressBar As New VALRENO.Utilities.ProgressBar(GetTextLanguage("Validating form 480.6B.1", "Validando la forma 480.6B.1"), 0, 100, 1)
        theProgressBar.progressMax = theData.tblRptF4806B1.Rows.Count

        ' Each failing check sets its own flag on the error row. Flags that are never set keep
        ' their column defaults, so the report can show every problem of one record together.
        For Each theRecord As dsClientData.tblRptF4806B1Row In theData.tblRptF4806B1.Rows

            ' A fresh error row is made per record, but it is added to the table only when at
            ' least one check failed.
            theErrorRow = theErrorDT.NewtblImportErrorRow
            errCount = 0

            ' The id must be exactly nine characters, which matches the nine-character slot the
            ' record writer gives it. Both eight and ten characters fail.
            If theRecord.CompanyIDNumber.Length <> 9 Then
                theErrorRow.CompanyIDNumberFlag = True
                errCount += 1
            End If

            If theRecord.CompanyPostalAddress1.Length = 0 Then
                theErrorRow.CompanyPostalAddressFlag = True
                errCount += 1
            End If

            If theRecord.CompanyName.Length = 0 Then
                theErrorRow.CompanyNameFlag = True
                errCount += 1
            End If

            ' Business type and municipality are numeric, and zero counts as not chosen.
            If theRecord.CompanyTypeofBusiness = 0 Then
                theErrorRow.CompanyTypeofBusinessFlag = True
                errCount += 1
            End If

            If theRecord.CompanyIndustrialCode.Length = 0 Then
                theErrorRow.CompanyIndustrialCodeFlag = True
                errCount += 1
            End If

            If theRecord.CompanyMuninID = 0 Then
                theErrorRow.CompanyMuninIDFlag = True
                errCount += 1
            End If

            ' The column 1 total must equal TaxPaidTotal exactly. For example 1000.00 against
            ' 999.99 sets TaxPaidTotalFlag.
            If theRecord.F4806B1_C1_Total <> theRecord.TaxPaidTotal Then
                theErrorRow.TaxPaidTotalFlag = True
                errCount += 1
            End If

            If theRecord.F4806B1_C2_Total <> theRecord.TaxWithTotal Then
                theErrorRow.TaxWithTotalFlag = True
                errCount += 1
            End If

            ' The amended-date check is skipped for the IEL host. Load4806B1_Specification then
            ' writes zeros in place of a date it cannot parse.
            If MyHostType <> ReturnType.IEL Then
                If theRecord.OrigAmend = True Then

                    Dim theDate As String = theRecord.AmendedDate
                    Dim theAmendedDate As Date = Nothing
                    If Not Date.TryParse(theDate, theAmendedDate) Then
                        theErrorRow.AmendedDateFlag = True
                        errCount += 1
                    End If
                End If
            End If

            ' errCount only decides whether the row is kept; the report reads the individual
            ' flags.
            If errCount > 0 Then
                theErrorDT.Rows.Add(theErrorRow)
            End If

        Next

        theProgressBar.Close()
        ' An empty error table means every record passed.
        If theErrorDT.Rows.Count = 0 Then
            Return True
        End If

        ' The message is shown before the report so the user knows why the export stops.
        MsgBox(GetTextLanguage("Errors were found on your 480.6B.1 Reffer to the following error report and verify your information.", "Se encontraron errores en la forma 480.6B.1. Refiérase al siguiente reporte."), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
        Dim rpt As New rptImportError
        Dim theBasicInfoAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
        theBasicInfoAdapter.Connection = Connection
        ' A missing company name becomes an empty string before it is passed as report parameter
        ' 0.
        Dim theCompanyName As String = theBasicInfoAdapter.GetCompanyName(EntityID)
        If theCompanyName Is Nothing Then
            theCompanyName = ""
        End If

        ' CopyToDataTable gives the report its own copy of the collected error rows.
        rpt.SetDataSource(theErrorDT.CopyToDataTable)
        rpt.SetParameterValue(0, theCompanyName)
        Dim theReportViewer As New VALRENO.Utilities.ReportPreview(rpt, "F480.6B.1")
        theReportViewer.ShowDialog()

    End Function
    ''' <summary>
    ''' Appends one fixed-width record for the given row to theFileString, with no line terminator.
    ''' The width arguments add up to 2500 characters: a 367-character header with company, contact
    ''' and address data, then the column and line amounts, the monthly tax figures, totals, padding
    ''' and a six-character amended date. Field order and widths fix each value's position, so
    ''' inserting, removing or reordering any Append shifts every later field.
    ''' </summary>
    Private Sub Load4806B1_Specification(ByVal dr As dsClientData.tblRptF4806B1Row)
        With theFileString
            ' The leading space, the nine zeros and the literal "8" and "1" are written the same
            ' for every record.
            .Append(" ")
            .Append("000000000")
            .Append(Utilities.FillBlanks("", 2, " "))
            .Append("8")
            .Append("1")
            ' "A" marks an amended form and "O" an original one. The same OrigAmend flag controls
            ' the date written at the end.
            If dr.OrigAmend Then
                .Append("A")
            Else
                .Append("O")
            End If
            .Append(Utilities.FillBlanks("", 2, " "))
            .Append(Utilities.FillBlanks(dr.CompanyTaxYear, 4, " "))
            .Append(Utilities.FillBlanks("", 6, " "))
            ' The type of industry is written from its ToString value into a twenty-character
            ' field.
            .Append(Utilities.FillBlanks(dr.F4806B1TypeOfIndustry.ToString, 20, " "))
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ContactPerson), 30, " "))
            ' Phone and zip fields are filled with "0" instead of blanks, unlike the text fields
            ' around them.
            .Append(Utilities.FillBlanks(dr.CompanyPhone, 10, "0"))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " "))
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0"))
            .Append(Utilities.FillBlanks("", 2, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPhysicalAddress1), 35, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPhysicalAddress2), 35, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPhysicalCity), 13, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPhysicalState), 2, " "))
            .Append(Utilities.FillBlanks(dr.CompanyPhysicalZip, 9, "0"))
            ' Only the value 1 writes "Y"; any other value writes a single space, so the field
            ' stays one character wide.
            If dr.ChangeOfAddress = 1 Then
                .Append("Y")
            Else
                .Append(" ")
            End If
            .Append(Utilities.FillBlanks(dr.ContactEmail, 50, " "))
            ' Each amount is a twelve-character zero-filled field. Columns 1 to 7 are written for
            ' each line, giving seven fields per line.
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_L01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_L01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C3_L01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C4_L01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_L01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C6_L01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C7_L01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C3_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C4_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C6_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C7_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C3_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C4_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C6_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C7_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C3_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C4_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C6_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C7_L04, 12, "0", False))
            ' Lines follow the order L01, L02, L03, L04, L09, L06, then a blank gap, then L08,
            ' L07, L05, L10. This is not numeric order, so keep it when editing.
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C3_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C4_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C6_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C7_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_L06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_L06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C3_L06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C4_L06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_L06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C6_L06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C7_L06, 12, "0", False))
            ' The 84 blanks hold the place of seven twelve-character fields between the L06 and
            ' L08 groups.
            .Append(Utilities.FillBlanks("", 84, " "))
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C3_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C4_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C6_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C7_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C3_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C4_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C6_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C7_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C3_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C4_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C6_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C7_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C3_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C4_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C6_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C7_L10, 12, "0", False))
            ' Only the totals of columns 1, 2 and 5 are written. Columns 1 and 2 are the ones
            ' ValidF4806B1 compares with TaxPaidTotal and TaxWithTotal.
            .Append(Utilities.FillCurrency(dr.F4806B1_C1_Total, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C2_Total, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806B1_C5_Total, 12, "0", False))
            ' Twelve monthly groups follow, each with four twelve-character fields: paid,
            ' withheld, deposited and difference, which is 576 characters in all.
            .Append(Utilities.FillCurrency(dr.TaxPaid01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff01, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaid12, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWith12, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDep12, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.Diff12, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxPaidTotal, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWithTotal, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDepTotal, 12, "0", False))
            ' A twelve-character blank sits between the deposited total and the amount to pay.
            .Append(Utilities.FillBlanks("", 12, " "))
            .Append(Utilities.FillCurrency(dr.AmountToPaid, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.CreditForward, 12, "0", False))
            ' The 519 blanks fill the record up to the final six-character date field.
            .Append(Utilities.FillBlanks("", 519, " "))

            ' The date is written only when the form is amended and the stored text parses in the
            ' current culture. For example, 7 March 2024 becomes "070324": day, month, then the
            ' last two digits of the year.
            If dr.OrigAmend = True And Date.TryParse(dr.AmendedDate, Nothing) Then
                .Append(String.Format("{0:00}{1:00}{2}", Date.Parse(dr.AmendedDate).Day, Date.Parse(dr.AmendedDate).Month, Date.Parse(dr.AmendedDate).Year.ToString.Substring(2, 2)))
            Else
                ' Originals and unparseable amended dates get six zeros, so the record length
                ' stays the same.
                .Append(Utilities.FillCurrency(0, 6, "0", False))
            End If
        End With

    End Sub

End Class
