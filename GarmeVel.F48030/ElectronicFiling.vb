Imports VALRENO
Imports CrystalDecisions.CrystalReports.Engine
Imports VALRENO.Utilities

Public Class ElectronicFiling

    Public FormType As Integer

    ''' <summary>
    ''' Buffer shared by the Create methods and Load48030_Specification; each Create call replaces
    ''' it.
    ''' </summary>
    Private theFileString As System.Text.StringBuilder
    ''' <summary>
    ''' Used by Load48030_Specification; ValidF48030 declares its own local of the same name.
    ''' </summary>
    Private Utilities As New VALRENO.Utilities.Functions
    Private TaxReturn As Object
    Private Connection As System.Data.OleDb.OleDbConnection
    Private EntityID As Integer


    ''' <summary>
    ''' Takes Connection and EntityID from the return type that MyHostType names. A return object of
    ''' any other type makes the CType cast throw InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        TaxReturn = theTaxReturn

        If MyHostType = ReturnType.ANNUAL Then
            Dim AnnualRet As AnnualTaxReturn = CType(TaxReturn, AnnualTaxReturn)

            Connection = AnnualRet.FileConnection
            EntityID = AnnualRet.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim Parent As InformativeTaxReturn = CType(TaxReturn, InformativeTaxReturn)

            Connection = Parent.FileConnection
            EntityID = Parent.EntityID
        Else
            Dim IELRet As IELTaxReturn = CType(TaxReturn, IELTaxReturn)

            Connection = IELRet.FileConnection
            EntityID = IELRet.EntityID
        End If

    End Sub

    Public Function CreateDisk() As Boolean

        ' Uses characters 3 and 4 of the tax year, so "2023" gives "F48030Y23.txt"; the year
        ' string needs at least four characters.
        Dim FileName As String = "F48030Y" & MyCurrentTaxYear.Substring(2, 2) & ".txt"
        Dim CD As System.Windows.Forms.FolderBrowserDialog

        ' Demo installs stop here, before any validation or file work.
        If MyIsDemo Then
            MsgBox("This feature is not available in DEMO version.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        Else

            If MsgBox("Are you sure you want to create the Electronic Filing?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.No Then
                Return False
            End If

        End If

        ' Validation runs before the folder dialog, so a form with errors never reaches the file.
        If Not ValidF48030() Then
            Return False
        End If

        Dim PBar As ProgressBar
        Dim file As System.IO.StreamWriter

        CD = New System.Windows.Forms.FolderBrowserDialog

        If CD.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Return False
        End If

        Dim WholePath As String = System.IO.Path.Combine(CD.SelectedPath, FileName)

        If IO.File.Exists(WholePath) Then
            If MsgBox(String.Format("Payroll Returns has detected files on {0}. If you proceed all files on {0} will be DELETED. Do you want to continue?",
                                  IO.Path.GetDirectoryName(WholePath)), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) <> MsgBoxResult.Yes Then
                Return False
            End If
            Try
                ' A failed delete is ignored; the writer below opens with append False and
                ' overwrites the file when it can open it.
                IO.File.Delete(WholePath)
            Catch

            End Try
        End If

        Dim ds As New dsClientData

        'Create an instance of Table Adapters
        Dim RptF48030TA As New dsClientDataTableAdapters.tblRptF48030TableAdapter
        ' F48030TA is used only to mark the forms filed, after the records are built.
        Dim F48030TA As New dsClientDataTableAdapters.tblF48030TableAdapter

        'Set the TA's Connections to our shared connection
        RptF48030TA.Connection = Connection
        F48030TA.Connection = Connection

        'Fill all the necessary buckets
        Try
            ' Loads only the forms of this EntityID.
            RptF48030TA.Fill(ds.tblRptF48030, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        ' This check can be reached because ValidF48030 returns True when there are no forms.
        If ds.tblRptF48030.Rows.Count = 0 Then
            MsgBox("You don't have any F48030 forms created!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If

        'Create a new progress bar form
        PBar = New ProgressBar("Electronic Filing", 0, ds.tblRptF48030.Rows.Count + 2, 1)
        ' The range is the form count plus 2; each form advances one step and one more step
        ' follows the loop.
        PBar.Show()

        'Once we have clicked ok show the progress bar
        Try

            ' Load48030_Specification appends to this shared field, so it must be replaced before
            ' each run or records from an earlier run would carry over.
            theFileString = New System.Text.StringBuilder("")

            For Each dr As dsClientData.tblRptF48030Row In ds.tblRptF48030.Rows

                Load48030_Specification(dr)
                PBar.IncreaseProgress()

                ' Ends each record with Environment.NewLine, one line per form, including after
                ' the last one.
                theFileString.AppendLine()

            Next

            PBar.IncreaseProgress()

            'Write the file to the diskette
            file = New System.IO.StreamWriter(WholePath, False)
            file.Write(theFileString.ToString())
            file.Close()

            'Insert a record into the confirmation table
            InsertEFConfirmRecord()

        Catch Ex As Exception
            ' Closed before the error handler so the progress form does not stay open behind its
            ' dialog.
            PBar.Close()
            MyErrorHandler(Ex)
            Return False
        End Try

        PBar.Close()

        'Update all to TRUE state (Electronically filed completed)
        Try

            ' Runs only after the file is written and the log row is inserted; if it fails, both
            ' stay in place and the method returns False.
            F48030TA.UpdateEfiledtoTrueState(Date.Now, EntityID)

        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        MsgBox("Electronic file creation was successful.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

        Return True


    End Function

    ''' <summary>
    ''' Same validation and record building as CreateDisk, but it returns the text instead of
    ''' writing a file, with no demo check or confirmation. Failure paths return False, which Visual
    ''' Basic converts to the String "False"; callers tell failure from record text by that value.
    ''' </summary>
    Public Function CreateDiskIEL() As String

        If Not ValidF48030() Then
            Return False
        End If

        Dim ds As New dsClientData

        'Create an instance of Table Adapters
        Dim RptF48030TA As New dsClientDataTableAdapters.tblRptF48030TableAdapter
        Dim F48030TA As New dsClientDataTableAdapters.tblF48030TableAdapter

        'Set the TA's Connections to our shared connection
        RptF48030TA.Connection = Connection
        F48030TA.Connection = Connection

        'Fill all the necessary buckets
        Try
            RptF48030TA.Fill(ds.tblRptF48030, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        If ds.tblRptF48030.Rows.Count = 0 Then
            MsgBox("You don't have any F48030 forms created!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If

        'Create a new progress bar form
        Dim pb As New ProgressBar("Electronic Filing", 0, ds.tblRptF48030.Rows.Count + 2, 1)
        pb.Show()

        'Once we have clicked ok show the progress bar
        Try

            theFileString = New System.Text.StringBuilder("")

            For Each dr As dsClientData.tblRptF48030Row In ds.tblRptF48030.Rows

                Load48030_Specification(dr)
                pb.IncreaseProgress()

                theFileString.AppendLine()

            Next

            pb.IncreaseProgress()

            'Insert a record into the confirmation table
            InsertEFConfirmRecord()

            pb.Close()

            'Update all to TRUE state (Electronically filed completed)
            F48030TA.UpdateEfiledtoTrueState(Date.Now, EntityID)

            ' Record lines are separated by Environment.NewLine, and the caller gets the whole
            ' text.
            Return theFileString.ToString()

        Catch ex As Exception
            pb.Close()
            MyErrorHandler(ex)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Logs one filing-log row with the count and the column 1 and 2 totals of the forms whose
    ''' EFiled flag is already set when this runs. Both callers run it before
    ''' UpdateEfiledtoTrueState, so the flags read here are the stored ones from before this run
    ''' marks its forms. Example: two such forms with C1 totals 100.00 and 50.00 give TotalRecords 2
    ''' and TotalTaxDueC1 150.00.
    ''' </summary>
    Private Sub InsertEFConfirmRecord()

        Dim F48030TA As New dsClientDataTableAdapters.tblRptF48030TableAdapter
        Dim F48030DS As New dsClientData
        Dim EFLogTA As New dsClientDataTableAdapters.tblElectronicFilingLogTableAdapter
        Dim TotalTaxDueC1 As Decimal = 0D
        Dim TotalTaxDueC2 As Decimal = 0D
        Dim TotalRecords As Integer = 0

        EFLogTA.Connection = Connection
        F48030TA.Connection = Connection

        ' This has no Try of its own; an exception reaches the caller's Try, which closes the
        ' progress bar and reports it.
        F48030TA.Fill(F48030DS.tblRptF48030, EntityID)

        ' -- our filling type is 480.30
        Dim FillingType As String = ""

        ' A fixed label stored with every log row written by this class.
        FillingType = "480.30"

        For Each dr As dsClientData.tblRptF48030Row In F48030DS.tblRptF48030

            If dr.EFiled Then
                TotalTaxDueC1 += dr.F48030_C1_Total
                TotalTaxDueC2 += dr.F48030_C2_Total
                TotalRecords += 1
            End If

        Next

        ' Date and time are stored as short strings formatted by the current culture.
        EFLogTA.Insert(EntityID, TotalRecords, TotalTaxDueC1, TotalTaxDueC2, Date.Now.ToShortDateString, Date.Now.ToShortTimeString, 0, FillingType)

    End Sub

    ''' <summary>
    ''' Returns True when every form passes or when there are no forms; the callers' own row check
    ''' handles the no-forms case. Otherwise it shows an error report with one row per failing form
    ''' and returns False.
    ''' </summary>
    Public Function ValidF48030() As Boolean
        Dim ds As New dsClientData
        Dim Utilities As New VALRENO.Utilities.Functions
        Dim ErrorType As Integer
        Dim F48030TA As New dsClientDataTableAdapters.tblRptF48030TableAdapter
        Dim F48030AddressTA As New dsClientDataTableAdapters.tblF48030TableAdapter
        Dim MessageType As String = "9"
        Dim NewError As dsImport.tblImportErrorRow
        Dim ErrorDT As New dsImport.tblImportErrorDataTable
        Dim ErrorCount As Integer
        Dim ValidationPB As ProgressBar

        F48030TA.Connection = Connection
        F48030AddressTA.Connection = Connection

        'Fill needed resources
        F48030TA.Fill(ds.tblRptF48030, EntityID)

        ' -- if we don't have any F48030 forms
        If ds.tblRptF48030.Rows.Count = 0 Then
            MsgBox("You have not created any forms 480.30.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
            Return True
        End If

        ErrorCount = 0

        'Give ourselves a progressbar to track all the processing.
        ValidationPB = New ProgressBar("Validating form 480.30", 0, 100, 1)
        ValidationPB.progressMax = ds.tblRptF48030.Rows.Count

        For Each dr As dsClientData.tblRptF48030Row In ds.tblRptF48030.Rows

            NewError = ErrorDT.NewtblImportErrorRow
            ErrorType = 0

            'Company ID
            If dr.CompanyIDNumber.Length <> 9 Then
                ' Nine characters matches the 9-wide FEIN field written in the record.
                NewError.CompanyIDNumberFlag = True
                ErrorType += 1
            End If

            'Address 1
            If dr.CompanyPostalAddress1.Length = 0 Then
                NewError.CompanyPostalAddressFlag = True
                ErrorType += 1
            End If

            'Company Name
            If dr.CompanyName.Length = 0 Then
                NewError.CompanyNameFlag = True
                ErrorType += 1
            End If

            'Company Type of Business
            If dr.CompanyTypeofBusiness = 0 Then
                NewError.CompanyTypeofBusinessFlag = True
                ErrorType += 1
            End If

            'Company Type of Industry
            If dr.CompanyIndustrialCode.Length = 0 Then
                NewError.CompanyIndustrialCodeFlag = True
                ErrorType += 1
            End If

            'Municipality
            If dr.CompanyMuninID = 0 Then
                NewError.CompanyMuninIDFlag = True
                ErrorType += 1
            End If

            'Tax paid, tax withheld/entities tax due
            If dr.F48030_C1_Total <> dr.TaxPaidTotal Then
                ' Compared with <> exactly, so any difference, however small, flags the form.
                NewError.TaxPaidTotalFlag = True
                ErrorType += 1
            End If

            If dr.F48030_C2_Total <> dr.TaxWithTotal Then
                NewError.TaxWithTotalFlag = True
                ErrorType += 1
            End If

            'Amended date
            If MyHostType <> ReturnType.IEL Then
                ' IEL returns skip this check, so for them an unparsable amended date is not
                ' flagged and the record writes a zero date instead.
                If dr.Amended = True And Not Date.TryParse(dr.AmendedDate, Nothing) Then
                    NewError.AmendedDateFlag = True
                    ErrorType += 1
                End If
            End If


            ' Only forms with at least one failed check get an error row, so an empty ErrorDT
            ' means every form passed.
            If ErrorType > 0 Then
                ErrorDT.Rows.Add(NewError)
            End If


        Next

        ' Closed before either the report or the return.
        ValidationPB.Close()

        ' -- if no errors found
        If ErrorDT.Rows.Count = 0 Then
            Return True

            ' -- else if errors found
        Else

            MsgBox("Errors were found on your 480.30. Please print the following error report and verify your information.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)

            Dim rpt As New rptImportError
            Dim BasicInfoTA As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            Dim CompanyName As String

            BasicInfoTA.Connection = Connection

            CompanyName = BasicInfoTA.GetCompanyName(EntityID)

            ' A missing company name becomes an empty report parameter rather than Nothing.
            If CompanyName Is Nothing Then
                CompanyName = ""
            End If

            ' ErrorDT has at least one row here; CopyToDataTable throws on an empty source.
            rpt.SetDataSource(ErrorDT.CopyToDataTable())

            ' Index 0 is the report's first parameter.
            rpt.SetParameterValue(0, CompanyName)

            Dim rptPreview As New ReportPreview(rpt, "F480.30")

            rptPreview.ShowDialog()

            ' Nothing in a Boolean function returns False, so callers stop once the report is
            ' closed.
            Return Nothing

        End If

    End Function

    ''' <summary>
    ''' Builds one fixed-width record for a form by appending to theFileString. Fields are
    ''' positional, so changing any width or the order shifts every later field. The widths add up
    ''' to 2500 characters per record, provided each fill helper returns exactly the width it is
    ''' given.
    ''' </summary>
    Private Sub Load48030_Specification(ByVal dr As dsClientData.tblRptF48030Row)

        With theFileString

            'Write the blanks.
            .Append(" ")


            'Write the SSAN number.
            .Append("000000000")


            'Write the blanks.
            .Append(Utilities.FillBlanks("", 2, " "))


            'Write the Resp ID (99) or submission number (1).
            .Append("9")


            'Write the Resp ID (99) or submission number (1).
            .Append("1")


            ' Record type is "A" for an amended form and "O" for any other.
            If dr.Amended = True Then
                .Append("A")
            Else
                .Append("O")
            End If


            'Write the blanks.
            .Append(Utilities.FillBlanks("", 2, " "))

            'Write the fiscal year
            .Append(Utilities.FillBlanks(dr.CompanyTaxYear, 4, " "))

            'Write the blanks.
            .Append(Utilities.FillBlanks("", 6, " "))


            ' The position is fixed: this 20-wide field comes before the FEIN.
            .Append(Utilities.FillBlanks(dr.F48030TypeOfIndustry.ToString, 20, " "))

            'Write the FEIN number.
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " "))

            'Write the Name of the Entity
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " "))

            'Write the Phone
            .Append(Utilities.FillBlanks(dr.CompanyPhone, 10, "0"))

            'Write the Mailing Address
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " "))

            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " "))

            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " "))
            ' Zip codes are padded with "0" rather than blanks, like the phone.
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0"))

            ' -- write out our country which is left 2 characters
            .Append(Utilities.FillBlanks("", 2, " "))

            'Write the Phyical Adddress
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPhysicalAddress1), 35, " "))

            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPhysicalAddress2), 35, " "))

            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPhysicalCity), 13, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPhysicalState), 2, " "))

            .Append(Utilities.FillBlanks(dr.CompanyPhysicalZip, 9, "0"))


            ' Do we have a change of address? (if we don't i'll usually be blank)
            If dr.ChangeOfAddress = 1 Then
                ' Only ChangeOfAddress = 1 writes "Y"; every other value leaves a single blank.
                .Append("Y")
            Else
                .Append(" ")
            End If

            .Append(Utilities.FillBlanks(dr.ContactEmail, 50, " "))

            'Write the Totals from the form, Line 1 for Columns 1 - 7
            .Append(Utilities.FillCurrency(dr.F48030_C1_L01, 12, "0", False)) ' -- 103.b
            .Append(Utilities.FillCurrency(dr.F48030_C2_L01, 12, "0", False)) ' -- 104.b
            .Append(Utilities.FillCurrency(dr.F48030_C3_L01, 12, "0", False)) ' -- 105.b
            .Append(Utilities.FillCurrency(dr.F48030_C4_L01, 12, "0", False)) ' -- 103.c
            .Append(Utilities.FillCurrency(dr.F48030_C5_L01, 12, "0", False)) ' -- 104.c
            .Append(Utilities.FillCurrency(dr.F48030_C6_L01, 12, "0", False)) ' -- 105.c
            .Append(Utilities.FillCurrency(dr.F48030_C7_L01, 12, "0", False)) ' -- 103.d

            .Append(Utilities.FillCurrency(dr.F48030_C1_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C3_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C4_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C5_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C6_L10, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C7_L10, 12, "0", False))

            .Append(Utilities.FillCurrency(dr.F48030_C1_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C3_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C4_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C5_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C6_L03, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C7_L03, 12, "0", False))

            .Append(Utilities.FillCurrency(dr.F48030_C1_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C3_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C4_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C5_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C6_L04, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C7_L04, 12, "0", False))

            .Append(Utilities.FillCurrency(dr.F48030_C1_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C3_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C4_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C5_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C6_L05, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C7_L05, 12, "0", False))

            .Append(Utilities.FillCurrency(dr.F48030_C1_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C3_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C4_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C5_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C6_L07, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C7_L07, 12, "0", False))

            .Append(Utilities.FillCurrency(dr.F48030_C1_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C3_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C4_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C5_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C6_L08, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C7_L08, 12, "0", False))


            'Write the Totals from the form, Line 2 for Columns 1 - 7
            .Append(Utilities.FillCurrency(dr.F48030_C1_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C3_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C4_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C5_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C6_L02, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C7_L02, 12, "0", False))


            .Append(Utilities.FillCurrency(dr.F48030_C1_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C3_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C4_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C5_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C6_L09, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C7_L09, 12, "0", False))

            .Append(Utilities.FillCurrency(dr.F48030_C1_L11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_L11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C3_L11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C4_L11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C5_L11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C6_L11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C7_L11, 12, "0", False))

            ' -- this represents column 3 and 4 respectively
            .Append(Utilities.FillCurrency(dr.F48030_C1_Total, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_Total, 12, "0", False))

            ' Only the column 1, 2 and 5 totals are written, in that order.
            .Append(Utilities.FillCurrency(dr.F48030_C5_Total, 12, "0", False))


            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid01, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith01, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep01, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff01, 12, "0", False))

            ' -- Row 02
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid02, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith02, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep02, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff02, 12, "0", False))

            ' -- Row 03
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid03, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith03, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep03, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff03, 12, "0", False))

            ' -- Row 04
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid04, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith04, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep04, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff04, 12, "0", False))

            ' -- Row 05
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid05, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith05, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep05, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff05, 12, "0", False))

            ' -- Row 06
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid06, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith06, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep06, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff06, 12, "0", False))

            ' -- Row 07
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid07, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith07, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep07, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff07, 12, "0", False))

            ' -- Row 08
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid08, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith08, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep08, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff08, 12, "0", False))

            ' -- Row 09
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid09, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith09, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep09, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff09, 12, "0", False))

            ' -- Row 10
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid10, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith10, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep10, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff10, 12, "0", False))

            ' -- Row 11
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid11, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith11, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep11, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff11, 12, "0", False))

            ' -- Row 12
            ' -- Column 3 is always total tax take - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxPaid12, 12, "0", False))
            ' -- Column 4 is always total withheld - won't match if none are entered
            .Append(Utilities.FillCurrency(dr.TaxWith12, 12, "0", False))
            ' -- Column 5 is always total deposited
            .Append(Utilities.FillCurrency(dr.TaxDep12, 12, "0", False))
            ' -- Column 6 is column 3 - 4 - 5
            .Append(Utilities.FillCurrency(dr.Diff12, 12, "0", False))

            ' -- Grand totals for all cells
            .Append(Utilities.FillCurrency(dr.TaxPaidTotal, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWithTotal, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxDepTotal, 12, "0", False))
            ' Twelve blanks take the slot after the three grand totals; no difference total is
            ' written there.
            .Append(Utilities.FillBlanks("", 12, " "))

            .Append(Utilities.FillCurrency(dr.AmountToPaid, 12, "0", False))

            .Append(Utilities.FillCurrency(dr.CreditForward, 12, "0", False))

            .Append(Utilities.FillBlanks("", 336, " ")) ' -- blow 336 blank space away

            ' -- 103 e - m
            .Append(Utilities.FillCurrency(dr.F48030_C1_L06, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F48030_C2_L06, 12, "0", False))

            ' -- 103 k
            .Append(Utilities.FillBlanks("", 12, " "))

            ' -- 103 d
            .Append(Utilities.FillCurrency(dr.F48030_C4_L06, 12, "0", False))

            ' -- 103 k
            .Append(Utilities.FillCurrency(dr.F48030_C5_L06, 12, "0", False))

            ' -- 103 j
            .Append(Utilities.FillCurrency(dr.F48030_C6_L06, 12, "0", False))

            ' -- 103 d
            .Append(Utilities.FillCurrency(dr.F48030_C7_L06, 12, "0", False))

            ' -- blow 213 away
            .Append(Utilities.FillBlanks("", 213, " "))

            'Amended Date, DDMMYY
            If dr.Amended = True And Date.TryParse(dr.AmendedDate, Nothing) Then
                ' Writes the day, the month and the last two year digits, e.g. 7 March 2023 gives
                ' "070323". Date.Parse reads the text in the current culture, the same one
                ' TryParse accepted it under.
                .Append(Format(Date.Parse(dr.AmendedDate).Day, "00") & Format(Date.Parse(dr.AmendedDate).Month, "00") & Date.Parse(dr.AmendedDate).Year.ToString.Substring(2, 2))
            Else
                ' Keeps the 6-character date slot filled when the form is not amended or its date
                ' does not parse.
                .Append(Utilities.FillCurrency(0D, 6, "0", False))
            End If

            ' -- end documentation

        End With

    End Sub


End Class
