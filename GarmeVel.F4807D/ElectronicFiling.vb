' Builds the electronic filing for one entity's F480.7D return. The output is one summary record
' for the F480.5 file and one payee record for each electronic filing row. The constructor takes
' the database connection and entity from whichever return type the host is running, and every
' method then reads through that connection. CreateDisk and CreateDiskIEL run the same steps in
' order: ValidF4807D, control number assignment, filling the data tables, Load4805_Specification
' once, Load4807D_Specification for each row into the two shared StringBuilder fields, and then an
' adapter update stamped with the current time. CreateDisk writes the two texts as files in a
' chosen folder, while CreateDiskIEL hands them back through its ByRef arguments.
Imports System.IO
Imports System.Text
Imports System.Data.OleDb
Imports ETUtilities
Imports ETCustomControls
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Public Class ElectronicFiling
    Public FormType As String = "Z"
    ''' <summary>
    ''' Payee records collect here, one per electronic filing row, each followed by a line break. It
    ''' is recreated at the start of each run, so the loaders must not be called before that reset.
    ''' </summary>
    Private theFileString As StringBuilder
    ''' <summary>
    ''' Holds the single summary record built by Load4805_Specification. Like theFileString, it is
    ''' recreated on each run.
    ''' </summary>
    Private the4805String As StringBuilder
    ''' <summary>
    ''' Shared helper used by both loaders for padding, cleaning and currency formatting.
    ''' ValidF4807D declares its own local instance instead.
    ''' </summary>
    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Set once in the constructor and passed on to ControlNumbers. Connection and EntityID are
    ''' read from it there and are used by every adapter in this class.
    ''' </summary>
    Dim TaxReturn As Object
    Dim Connection As OleDbConnection
    Dim EntityID As Integer
    ''' <summary>
    ''' The host-wide MyHostType decides how the untyped return is read: ANNUAL and IEL each have
    ''' their own type, and any other value is treated as an informative return. The assignment from
    ''' Object relies on late conversion, so a return object of the wrong type fails here with a
    ''' cast error.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)
        TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            Dim AnnualTR As AnnualTaxReturn = TaxReturn
            Connection = AnnualTR.FileConnection
            EntityID = AnnualTR.EntityID
        ElseIf MyHostType = ReturnType.IEL Then
            Dim IELTR As IELTaxReturn = TaxReturn
            Connection = IELTR.FileConnection
            EntityID = IELTR.EntityID
        Else
            Dim InfTR As InformativeTaxReturn = TaxReturn
            Connection = InfTR.FileConnection
            EntityID = InfTR.EntityID
        End If
    End Sub
    Public Function CreateDisk() As Boolean
        Dim strF4807Dtxt As String
        Dim strF4805txt As String
        ' Both file names end with the third and fourth characters of the tax year string, so a
        ' four-digit year adds its last two digits. A year string shorter than four characters
        ' makes Substring throw before any prompt appears.
        strF4807Dtxt = "F4807DY" & MyCurrentTaxYear.Substring(2, 2) & ".txt"
        strF4805txt = "F4805Y" & MyCurrentTaxYear.Substring(2, 2) & ".txt"
        If MyIsDemo Then
            MsgBox("This feature is not available in DEMO version.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If
        If MsgBox("Are you sure you want to create the Electronic Filing?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.No Then
            Return False
        End If
        ' Validation comes before the folder prompt, so a return with errors shows the error
        ' report and stops without touching the disk. The Fill inside ValidF4807D is not in a Try,
        ' so a database failure there escapes this method.
        If ValidF4807D() = False Then
            Return False
        End If
        Dim FolderLocation As New FolderBrowserDialog
        Dim DialogResult As DialogResult = FolderLocation.ShowDialog()
        If DialogResult = Windows.Forms.DialogResult.Cancel Then Return False
        Dim filepath As String = FolderLocation.SelectedPath
        ' Only the two output file names are checked, and on Yes only those two are deleted. Each
        ' Delete sits in its own empty Try, so a failure on one is ignored and does not stop the
        ' other.
        If File.Exists(Path.Combine(filepath, strF4807Dtxt)) Or File.Exists(Path.Combine(filepath, strF4805txt)) Then
            If MsgBox(String.Format("Informatives Returns has detected files on {0}. If you proceed all files on {0} will be DELETED. Do you want to continue?", filepath), MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                Try
                    File.Delete(Path.Combine(filepath, strF4807Dtxt))
                Catch
                End Try
                Try
                    File.Delete(Path.Combine(filepath, strF4805txt))
                Catch
                End Try
            Else
                Return False
            End If
        End If
        ' Control numbers are assigned before the tables are filled, so the rows read below
        ' reflect the database after this step. A False result ends the run with nothing written.
        Dim cntrl As New ControlNumbers(TaxReturn)
        If cntrl.AssignControlNumbers() = False Then
            Return False
        End If
        Dim dsClientData As New dsClientData
        Dim taEFile As New dsClientDataTableAdapters.tblElectronicFilingTableAdapter
        Dim taF4807d As New dsClientDataTableAdapters.tblF4807DTableAdapter
        Dim taSummary As New dsClientDataTableAdapters.tblSummaryTableAdapter
        ' All three adapters are pointed at the return's own connection before any query, so they
        ' read from the same data as the rest of the return.
        taEFile.Connection = Connection
        taF4807d.Connection = Connection
        taSummary.Connection = Connection
        Try
            taEFile.Fill(dsClientData.tblElectronicFiling, EntityID)
            taSummary.Fill(dsClientData.tblSummary, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try
        ' This check runs on a fresh Fill made after control number assignment, so it reflects the
        ' rows as they stand at this point.
        If dsClientData.tblElectronicFiling.Rows.Count = 0 Then
            MsgBox("You don't have any F4807D forms created!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If
        ' The bar's maximum is the row count plus two: one step for the summary record, one for
        ' each payee row and one after the loop. For example, 3 rows give a maximum of 5 and
        ' exactly 5 increments.
        Dim MyProgress As New VALRENO.Utilities.ProgressBar("Electronic Filing", 0, dsClientData.tblElectronicFiling.Rows.Count + 2, 1)
        MyProgress.Show()
        Try

            the4805String = New StringBuilder("")
            ' The summary table must hold at least one row. If it is empty, Rows(0) throws, and
            ' the Catch below closes the progress bar and reports the error.
            Dim dr As dsClientData.tblSummaryRow = dsClientData.tblSummary.Rows(0)
            theFileString = New StringBuilder("")
            Load4805_Specification(dr)
            MyProgress.IncreaseProgress()
            ' A line break ends the summary record, just as each payee record gets one right after
            ' it is appended.
            the4805String.AppendLine()
            ' Rows are written in the order the adapter returned them.
            For Each drEFile As dsClientData.tblElectronicFilingRow In dsClientData.tblElectronicFiling.Rows
                Load4807D_Specification(drEFile)
                MyProgress.IncreaseProgress()
                theFileString.AppendLine()
            Next
            MyProgress.IncreaseProgress()
            ' The False argument makes each StreamWriter overwrite rather than append. The summary
            ' file is written before the payee file, so an exception on the second write leaves
            ' the first file on disk.
            Dim theWriter As New StreamWriter(Path.Combine(filepath, strF4805txt), False)
            theWriter.Write(the4805String.ToString())
            theWriter.Close()
            theWriter = New StreamWriter(Path.Combine(filepath, strF4807Dtxt), False)
            theWriter.Write(theFileString.ToString())
            theWriter.Close()
        Catch ex As Exception
            ' The bar is closed before the error handler runs. The filing update below has not run
            ' at this point.
            MyProgress.Close()
            MyErrorHandler(ex)
            Return False
        End Try
        MyProgress.Close()
        Try
            ' The update runs only after both files are written. If it fails, the files stay in
            ' the folder, but the method reports the error and returns False.
            taF4807d.UpdateEfiledtoTrueState(DateTime.Now, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try
        MsgBox("Electronic file creation was successful.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        Return True


    End Function
    ''' <summary>
    ''' Follows the same steps as CreateDisk but without the demo check, the confirmation or the
    ''' folder dialog. The two texts come back through the ByRef arguments, and saving them is left
    ''' to the caller. If the method returns False before the texts are built, the arguments keep
    ''' whatever the caller passed in.
    ''' </summary>
    Public Function CreateDiskIEL(ByRef F4807Dtxt As String, ByRef F4805txt As String) As Boolean
        If ValidF4807D() = False Then
            Return False
        End If
        Dim cntrl As New ControlNumbers(TaxReturn)
        If cntrl.AssignControlNumbers() = False Then
            Return False
        End If
        Dim dsClientData As New dsClientData
        Dim taEFile As New dsClientDataTableAdapters.tblElectronicFilingTableAdapter
        Dim taF4807d As New dsClientDataTableAdapters.tblF4807DTableAdapter
        Dim taSummary As New dsClientDataTableAdapters.tblSummaryTableAdapter
        taEFile.Connection = Connection
        taF4807d.Connection = Connection
        taSummary.Connection = Connection
        Try
            taEFile.Fill(dsClientData.tblElectronicFiling, EntityID)
            taSummary.Fill(dsClientData.tblSummary, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try
        If dsClientData.tblElectronicFiling.Rows.Count = 0 Then
            MsgBox("You don't have any F4807D forms created!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If
        Dim MyProgress As New VALRENO.Utilities.ProgressBar("Electronic Filing", 0, dsClientData.tblElectronicFiling.Rows.Count + 2, 1)
        MyProgress.Show()
        Try
            the4805String = New StringBuilder("")
            Dim dr As dsClientData.tblSummaryRow = dsClientData.tblSummary.Rows(0)
            theFileString = New StringBuilder("")
            Load4805_Specification(dr)
            MyProgress.IncreaseProgress()
            the4805String.AppendLine()
            For Each drEFile As dsClientData.tblElectronicFilingRow In dsClientData.tblElectronicFiling.Rows
                Load4807D_Specification(drEFile)
                MyProgress.IncreaseProgress()
                theFileString.AppendLine()
            Next
            MyProgress.IncreaseProgress()
            ' The payee text goes to the first argument and the summary text to the second.
            F4807Dtxt = theFileString.ToString
            F4805txt = the4805String.ToString
        Catch ex As Exception
            MyProgress.Close()
            MyErrorHandler(ex)
            Return False
        End Try
        MyProgress.Close()
        Try
            ' Unlike CreateDisk, this path also runs UpdateEFileCorrToTrue with the same time and
            ' entity, once the first update has succeeded.
            taF4807d.UpdateEfiledtoTrueState(DateTime.Now, EntityID)
            taF4807d.UpdateEFileCorrToTrue(DateTime.Now, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Checks every electronic filing row of the entity and builds one error row for each payee
    ''' with any failed field. The flags on that row mark which fields failed, and FieldCount counts
    ''' them. If nothing fails, it returns True. Otherwise it shows a report of the error rows
    ''' modally and returns False, which both callers treat as a reason to stop.
    ''' </summary>
    Public Function ValidF4807D() As Boolean
        Dim dsClientData As New dsClientData
        Dim Utilities As New VALRENO.Utilities.Functions
        Dim taEFile As New dsClientDataTableAdapters.tblElectronicFilingTableAdapter
        Dim FieldCount As Integer
        Dim ErrorProfile As dsImport.tblImportErrorRow
        Dim theReportType As String = "Z"
        Dim tblImpErr As New dsImport.tblImportErrorDataTable
        taEFile.Connection = Connection
        taEFile.Fill(dsClientData.tblElectronicFiling, EntityID)
        ' An empty table counts as valid here, because both callers run their own empty check and
        ' show their own message.
        If dsClientData.tblElectronicFiling.Rows.Count = 0 Then Return True 'No return for this page
        For Each dr As dsClientData.tblElectronicFilingRow In dsClientData.tblElectronicFiling.Rows
            ' A new error row is prepared for every payee, but it is only added to the table when
            ' at least one field fails, so valid payees never appear in the report.
            ErrorProfile = tblImpErr.NewtblImportErrorRow
            ErrorProfile.SocialSecurityNo = Utilities.IsNull(dr.SocialSecurityNo, "")
            FieldCount = 0
            If ValidSocialSecurityNo(Utilities.IsNull(dr.SocialSecurityNo, ""), Nothing, Nothing) = False Then
                ErrorProfile.SocialSecurityNoFlag = True
                FieldCount += 1
            End If
            If ValidName(Utilities.IsNull(dr.Name, "")) = False Then
                ErrorProfile.NameFlag = True
                FieldCount += 1
            End If
            ' Both address lines share one flag. Or evaluates both ValidAddress calls, and a
            ' failure in either sets PayeeAddress1Flag and counts as a single field.
            If ValidAddress(Utilities.IsNull(dr("PayeeAddress1"), ""), 2, False) = False Or ValidAddress(Utilities.IsNull(dr("PayeeAddress2"), ""), 2, True) = False Then
                ErrorProfile.PayeeAddress1Flag = True
                FieldCount += 1
            End If
            If ValidCity(Utilities.IsNull(dr("PayeeCity"), ""), 2) = False Then
                ErrorProfile.PayeeCityFlag = True
                FieldCount += 1
            End If
            If ValidState(Utilities.IsNull(dr("PayeeState"), "")) = False Then
                ErrorProfile.PayeeStateFlag = True
                FieldCount += 1
            End If
            If ValidZipCode(Utilities.IsNull(dr("PayeeZip"), "")) = False Then
                ErrorProfile.PayeeZipCodeFlag = True
                FieldCount += 1
            End If
            ' Each of the ten lines has a Tot value and an Int value, and all are checked the same
            ' way. A value that does not parse as Decimal, or one below zero, sets that line's
            ' flag plus InterestFlag or TotalAmtFlag, and adds one to FieldCount. For example, a
            ' Line03Tot of -5 sets Line03Flag and TotalAmtFlag. A value that does not parse is
            ' also set to 0 in this method's own DataSet, which the method does not write back.
            If Decimal.TryParse(dr.Line01Int, Nothing) = False Then
                ErrorProfile.Line01Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
                dr.Line01Int = 0
            ElseIf Decimal.Parse(dr.Line01Int) < 0 Then
                ErrorProfile.Line01Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line01Tot, Nothing) = False Then
                ErrorProfile.Line01Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
                dr.Line01Tot = 0
            ElseIf Decimal.Parse(dr.Line01Tot) < 0 Then
                ErrorProfile.Line01Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line02Int, Nothing) = False Then
                ErrorProfile.Line02Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
                dr.Line02Int = 0
            ElseIf Decimal.Parse(dr.Line02Int) < 0 Then
                ErrorProfile.Line02Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line02Tot, Nothing) = False Then
                ErrorProfile.Line02Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
                dr.Line02Tot = 0
            ElseIf Decimal.Parse(dr.Line02Tot) < 0 Then
                ErrorProfile.Line02Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line03Int, Nothing) = False Then
                ErrorProfile.Line03Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
                dr.Line03Int = 0
            ElseIf Decimal.Parse(dr.Line03Int) < 0 Then
                ErrorProfile.Line03Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line03Tot, Nothing) = False Then
                ErrorProfile.Line03Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
                dr.Line03Tot = 0
            ElseIf Decimal.Parse(dr.Line03Tot) < 0 Then
                ErrorProfile.Line03Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line04Int, Nothing) = False Then
                ErrorProfile.Line04Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
                dr.Line04Int = 0
            ElseIf Decimal.Parse(dr.Line04Int) < 0 Then
                ErrorProfile.Line04Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line04Tot, Nothing) = False Then
                ErrorProfile.Line04Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
                dr.Line04Tot = 0
            ElseIf Decimal.Parse(dr.Line04Tot) < 0 Then
                ErrorProfile.Line04Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line05Int, Nothing) = False Then
                ErrorProfile.Line05Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
                dr.Line05Int = 0
            ElseIf Decimal.Parse(dr.Line05Int) < 0 Then
                ErrorProfile.Line05Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line05Tot, Nothing) = False Then
                ErrorProfile.Line05Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
                dr.Line05Tot = 0
            ElseIf Decimal.Parse(dr.Line05Tot) < 0 Then
                ErrorProfile.Line05Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line06Int, Nothing) = False Then
                ErrorProfile.Line06Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
                dr.Line06Int = 0
            ElseIf Decimal.Parse(dr.Line06Int) < 0 Then
                ErrorProfile.Line06Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line06Tot, Nothing) = False Then
                ErrorProfile.Line06Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
                dr.Line06Tot = 0
            ElseIf Decimal.Parse(dr.Line06Tot) < 0 Then
                ErrorProfile.Line06Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line07Int, Nothing) = False Then
                ErrorProfile.Line07Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
                dr.Line07Int = 0
            ElseIf Decimal.Parse(dr.Line07Int) < 0 Then
                ErrorProfile.Line07Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line07Tot, Nothing) = False Then
                ErrorProfile.Line07Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
                dr.Line07Tot = 0
            ElseIf Decimal.Parse(dr.Line07Tot) < 0 Then
                ErrorProfile.Line07Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line08Int, Nothing) = False Then
                ErrorProfile.Line08Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
                dr.Line08Int = 0
            ElseIf Decimal.Parse(dr.Line08Int) < 0 Then
                ErrorProfile.Line08Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line08Tot, Nothing) = False Then
                ErrorProfile.Line08Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
                dr.Line08Tot = 0
            ElseIf Decimal.Parse(dr.Line08Tot) < 0 Then
                ErrorProfile.Line08Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line09Int, Nothing) = False Then
                ErrorProfile.Line09Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
                dr.Line09Int = 0
            ElseIf Decimal.Parse(dr.Line09Int) < 0 Then
                ErrorProfile.Line09Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line09Tot, Nothing) = False Then
                ErrorProfile.Line09Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
                dr.Line09Tot = 0
            ElseIf Decimal.Parse(dr.Line09Tot) < 0 Then
                ErrorProfile.Line09Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line10Int, Nothing) = False Then
                ErrorProfile.Line10Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
                dr.Line10Int = 0
            ElseIf Decimal.Parse(dr.Line10Int) < 0 Then
                ErrorProfile.Line10Flag = True
                ErrorProfile.InterestFlag = True
                FieldCount += 1
            End If
            If Decimal.TryParse(dr.Line10Tot, Nothing) = False Then
                ErrorProfile.Line10Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
                dr.Line10Tot = 0
            ElseIf Decimal.Parse(dr.Line10Tot) < 0 Then
                ErrorProfile.Line10Flag = True
                ErrorProfile.TotalAmtFlag = True
                FieldCount += 1
            End If

            ' Whether Amended holds a number or a Boolean, VB treats -1 and True as equal. So this
            ' selects the same rows that Load4807D_Specification treats as amended, and those rows
            ' need an AmendedDate that parses. And evaluates both sides.
            If dr.Amended = -1 And Not DateTime.TryParse(dr.AmendedDate, Nothing) Then
                ErrorProfile.AmendedDateFlag = True
                FieldCount += 1
            End If

            If FieldCount > 0 Then
                tblImpErr.Rows.Add(ErrorProfile)
            End If
        Next
        If tblImpErr.Rows.Count = 0 Then Return True
        Dim rptImportError As New rptImportError
        Dim taBasicInfo As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
        taBasicInfo.Connection = Connection
        ' The company name fills the report's first parameter. A Nothing result becomes an empty
        ' string so that SetParameterValue always receives a string.
        Dim thecompanyName As String = taBasicInfo.GetCompanyName(EntityID)
        If thecompanyName Is Nothing Then thecompanyName = ""
        ' CopyToDataTable copies the collected error rows into a new DataTable, which becomes the
        ' report's data source.
        rptImportError.SetDataSource(tblImpErr.CopyToDataTable)
        rptImportError.SetParameterValue(0, thecompanyName)
        Dim rptView As New VALRENO.Utilities.ReportPreview(rptImportError, "F480.7D")
        ' The preview is modal, so the caller only receives False after the user closes it.
        rptView.ShowDialog()
        Return False
    End Function
    ''' <summary>
    ''' Appends one payee record for a filing row to theFileString, one field after another in the
    ''' order and widths passed to the helpers. The callers add the line break after it. The payor
    ''' fields come from the filing row itself, not from the summary row.
    ''' </summary>
    Private Sub Load4807D_Specification(ByVal dr As dsClientData.tblElectronicFilingRow)
        With theFileString
            .Append(Utilities.FillBlanks("", 1, " "))  '1 Filler

            ' Format pads the integer control number to nine digits with leading zeros, so 1234
            ' becomes 000001234. A ControlNo that CInt cannot convert throws, and the caller's
            ' Catch reports it.
            .Append(Format(CInt(dr.ControlNo), "000000000")) '9 control Number!
            .Append(Utilities.FillBlanks("", 2, " "))  '11 Filler
            .Append("Z") '12 Report Type
            .Append("1") '13 Media Type
            ' The sum of all twenty values decides the record kind. A sum of zero writes X even
            ' for an amended row, amended rows get A, and all others get O. For example, a row
            ' whose only nonzero value is a Line02Int of 10 is not void.
            Dim TotalAmount As Decimal = dr.Line01Tot + dr.Line01Int + dr.Line02Tot + dr.Line02Int + dr.Line03Tot + dr.Line03Int +
                                        dr.Line04Tot + dr.Line04Int + dr.Line05Tot + dr.Line05Int + dr.Line06Tot + dr.Line06Int +
                                        dr.Line07Tot + dr.Line07Int + dr.Line08Tot + dr.Line08Int + dr.Line09Tot + dr.Line09Int +
                                        dr.Line10Tot + dr.Line10Int
            If TotalAmount = 0 Then
                'Void
                .Append("X")
            ElseIf dr.Amended = True Then
                'Amended
                .Append("A")
            Else
                .Append("O")
            End If
            .Append(Utilities.FillBlanks("", 2, " "))  '15 Filler
            .Append(Utilities.FillBlanks(MyCurrentTaxYear, 4, " ")) 'Tax Year
            .Append(Utilities.FillBlanks("", 8, " "))  '27 Filler
            .Append(Utilities.FillBlanks("", 2, " "))  '28 Filler Filler
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.SocialSecurityNo), 9, " ")) '35 SSN
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Name), 30, " ")) '65 Name
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress1), 35, " ")) '100 Address1
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress2), 35, " ")) '135 Address2
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeCity), 13, " ")) '148 City
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeState), 2, " ")) '150 State
            ' Zip codes are filled with 0 rather than with spaces, unlike the text fields around
            ' them.
            .Append(Utilities.FillBlanks(dr.PayeeZip, 9, "0")) '159 Zipcode
            .Append(Utilities.FillBlanks("", 2, " "))  '161 Filler
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " "))  '170 Company ID
            ' Codes map to the same letters as in the summary record. Any other code is written
            ' as O.
            Select Case dr.CompanyTypeofBusiness
                Case 1 'Individual
                    .Append(Utilities.FillBlanks("I", 1, " "))  '171Type of Business I = Individual C = Corporation P = Partnership T = Trust O = Other

                Case 2, 3 'Corporation
                    .Append(Utilities.FillBlanks("C", 1, " "))  '171Type of Business I = Individual C = Corporation P = Partnership T = Trust O = Other

                Case 4, 5 'Partnership
                    .Append(Utilities.FillBlanks("P", 1, " "))  '171Type of Business I = Individual C = Corporation P = Partnership T = Trust O = Other

                Case 6 'Trust
                    .Append(Utilities.FillBlanks("T", 1, " "))  '171Type of Business I = Individual C = Corporation P = Partnership T = Trust O = Other

                Case Else
                    .Append(Utilities.FillBlanks("O", 1, " "))  '171Type of Business I = Individual C = Corporation P = Partnership T = Trust O = Other

            End Select
            ' From here on, the payor's own name and postal address are copied from the filing
            ' row.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CustomerNo), 20, " "))  '191Customer No.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " ")) '221 Payor Name
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " ")) '256 Payor Address 1
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " ")) '291 Payor Address 2
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " ")) '304 Payor City
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " ")) '306 Payor State
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0")) '315 Payor Zipcode
            .Append(Utilities.FillBlanks("", 1, " "))  '316 Filler
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Line01Acc), 20, " "))  '336 Account No 1
            ' Each account line writes its account text, then the distributed amount, then the
            ' interest. Each amount is passed to FillCurrency with width 12 and 0 as the fill.
            .Append(Utilities.FillCurrency(dr.Line01Tot, 12, "0", False))  '348 Amount Distributed 1
            .Append(Utilities.FillCurrency(dr.Line01Int, 12, "0", False))  '360 Interest Income 1
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Line02Acc), 20, " "))  '380 Account No 2
            .Append(Utilities.FillCurrency(dr.Line02Tot, 12, "0", False))  '392 Amount Distributed 2
            .Append(Utilities.FillCurrency(dr.Line02Int, 12, "0", False))  '404 Interest Income 2
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Line03Acc), 20, " "))  '424 Account No 3
            .Append(Utilities.FillCurrency(dr.Line03Tot, 12, "0", False))  '436 Amount Distributed 3
            .Append(Utilities.FillCurrency(dr.Line03Int, 12, "0", False))  '448 Interest Income 3
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Line04Acc), 20, " "))  '468 Account No 4
            .Append(Utilities.FillCurrency(dr.Line04Tot, 12, "0", False))  '480 Amount Distributed 4
            .Append(Utilities.FillCurrency(dr.Line04Int, 12, "0", False))  '492 Interest Income 4
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Line05Acc), 20, " "))  '512 Account No 5
            .Append(Utilities.FillCurrency(dr.Line05Tot, 12, "0", False))  '524 Amount Distributed 5
            .Append(Utilities.FillCurrency(dr.Line05Int, 12, "0", False))  '536 Interest Income 5
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Line06Acc), 20, " "))  '556 Account No 6
            .Append(Utilities.FillCurrency(dr.Line06Tot, 12, "0", False))  '568 Amount Distributed 6
            .Append(Utilities.FillCurrency(dr.Line06Int, 12, "0", False))  '580 Interest Income 6
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Line07Acc), 20, " "))  '600 Account No 7
            .Append(Utilities.FillCurrency(dr.Line07Tot, 12, "0", False))  '612 Amount Distributed 7
            .Append(Utilities.FillCurrency(dr.Line07Int, 12, "0", False))  '624 Interest Income 7
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Line08Acc), 20, " "))  '644 Account No 8
            .Append(Utilities.FillCurrency(dr.Line08Tot, 12, "0", False))  '656 Amount Distributed 8
            .Append(Utilities.FillCurrency(dr.Line08Int, 12, "0", False))  '668 Interest Income 8
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Line09Acc), 20, " "))  '688 Account No 9
            .Append(Utilities.FillCurrency(dr.Line09Tot, 12, "0", False))  '700 Amount Distributed 9
            .Append(Utilities.FillCurrency(dr.Line09Int, 12, "0", False))  '712 Interest Income 9
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Line10Acc), 20, " "))  '732 Account No 10
            .Append(Utilities.FillCurrency(dr.Line10Tot, 12, "0", False))  '744 Amount Distributed 10
            .Append(Utilities.FillCurrency(dr.Line10Int, 12, "0", False))  '756 Interest Income 10
            ' A long blank filler separates the last account line from the six-character amended
            ' date that closes the record.
            .Append(Utilities.FillBlanks("", 1733, " "))

            ' Only amended rows with a date that parses get the day, the month and the last two
            ' digits of the year, in DDMMYY order. All other rows get six zero characters from
            ' FillCurrency with a zero amount.
            If dr.Amended = True And DateTime.TryParse(dr.AmendedDate, Nothing) Then

                .Append(Format(DateTime.Parse(dr.AmendedDate).Day, "00") & Format(DateTime.Parse(dr.AmendedDate).Month, "00") & DateTime.Parse(dr.AmendedDate).Year.ToString.Substring(2, 2))
            Else
                .Append(Utilities.FillCurrency(0, 6, "0", False))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Appends the single summary record to the4805String, using the summary row plus an amended
    ''' count from a separate adapter. It uses the shared connection and entity, and it runs before
    ''' any payee record.
    ''' </summary>
    Private Sub Load4805_Specification(ByVal dr As dsClientData.tblSummaryRow)
        Dim taF4807Dc As New dsClientDataTableAdapters.tblF4807DcTableAdapter
        Dim theLine01Tot As Decimal
        taF4807Dc.Connection = Connection
        ' Holds the total of all ten Tot and all ten Int values of the summary row. It is written
        ' with width 15 after the form count and the zero amount.
        theLine01Tot = dr.Line01Tot + dr.Line02Tot + dr.Line03Tot + dr.Line04Tot + dr.Line05Tot +
                    dr.Line06Tot + dr.Line07Tot + dr.Line08Tot + dr.Line09Tot + dr.Line10Tot + dr.Line01Int +
                    dr.Line02Int + dr.Line03Int + dr.Line04Int + dr.Line05Int + dr.Line06Int + dr.Line07Int +
                    dr.Line08Int + dr.Line09Int + dr.Line10Int
        ' theBa is never changed here, so the amount written right after the form count is always
        ' zero.
        Dim theBa As Decimal = 0
        Dim amendedCount As Nullable(Of Integer)
        With the4805String
            .Append(" ") '1 Record Sequence number-Sequential

            .Append("000000000") '10 Start Control Number...probably unused

            ' IEL hosts put II in the form field, and every other host leaves two spaces there.
            If MyHostType = ReturnType.IEL Then
                .Append("II") '12 Form
            Else
                .Append(Utilities.FillBlanks("", 2, " ")) '12 Form
            End If


            .Append("Z") '13 Report Type
            ' The media type is 2 here, while each payee record carries 1.
            .Append("2") '14 Media Type
            ' A Nothing or zero amended count gives O, and any positive count gives A. This code
            ' writes only those two letters here.
            amendedCount = taF4807Dc.GetAmendedCount(EntityID)
            If amendedCount.HasValue = True Then
                If amendedCount.Value > 0 Then
                    .Append("A") '15 Original/Void/Amend O, V, A
                Else
                    .Append("O")
                End If
            Else
                .Append("O")
            End If
            .Append(Utilities.FillBlanks("", 2, " ")) '17 Filler

            .Append(Utilities.FillBlanks(MyCurrentTaxYear, 4, " ")) '21 Tax Year

            .Append(Utilities.FillBlanks("", 2, " ")) '23 Filler


            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " ")) '32 Company ID Number

            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " ")) '62 Company Name
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " ")) '97 Address 1
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " ")) '132 Address 2
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " ")) '145 City
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " "))  '147 State
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0")) '156 Zipcode
            .Append(Utilities.FillBlanks("", 2, " ")) '158 filler
            ' The form count is padded to ten digits, so 37 forms become 0000000037.
            .Append(Format(dr.FormCount, "0000000000"))
            .Append(Utilities.FillCurrency(theBa, 15, "0", False))
            .Append(Utilities.FillCurrency(theLine01Tot, 15, "0", False))
            ' The type of business uses the same code-to-letter mapping as the payee records.
            Select Case dr.CompanyTypeofBusiness
                Case 1 'Individual
                    .Append("I")  'Type of Business I = Individual C = Corporation P = Partnership T = Trust O = Other

                Case 2, 3 'Corp S and Corp C
                    .Append("C")  'Type of Business I = Individual C = Corporation P = Partnership T = Trust O = Other

                Case 4, 5 'LLC Partnipship and Partnership
                    .Append("P")  'Type of Business I = Individual C = Corporation P = Partnership T = Trust O = Other

                Case 6 'Trust
                    .Append("T")  'Type of Business I = Individual C = Corporation P = Partnership T = Trust O = Other

                Case Else
                    .Append("O")  'Type of Business I = Individual C = Corporation P = Partnership T = Trust O = Other

            End Select
            ' A long blank filler closes the summary record. The caller adds the line break after
            ' it.
            .Append(Utilities.FillBlanks("", 2301, " "))

        End With
    End Sub
End Class
