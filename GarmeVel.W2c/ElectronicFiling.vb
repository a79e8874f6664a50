Imports System
Imports System.IO
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports GarmeVel.dsClientDataTableAdapters
Imports VALRENO.Utilities

''' <summary>
''' Builds the W-2c electronic filing text in the SSA layout (1024-character records) or the
''' Treasury layout (550-character records), and marks the entity's forms filed once the text is
''' complete.
''' </summary>
Public Class ElectronicFiling

#Region " Enumerations "

    ''' <summary>
    ''' The numeric values are 0 for the SSA and 1 for the Treasury.
    ''' </summary>
    Public Enum W2EFileDestination
        SocialSecurityAdministration = 0
        DeptOfTheTreasury = 1
    End Enum

#End Region

#Region " Variables "

    ''' <summary>
    ''' Shared buffer that every Load*_Specification method appends to. CreateDisk and GetDiskString
    ''' replace it with a new empty builder before the first record, so the loaders must run only
    ''' after that reset and in the order the file needs.
    ''' </summary>
    Private theFileString As System.Text.StringBuilder
    ''' <summary>
    ''' One helper instance serves every record loader. Its FillBlanks, FillCurrency, CleanString
    ''' and IsNull calls produce the fixed-width fields whose widths add up to each record's length.
    ''' </summary>
    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Set by CreateHACDisk, CreateSSADisk or GetDiskString before any other work. CreateDisk reads
    ''' it to choose the layout and the file name, and both builders read it to decide whether an
    ''' R-3 row is required.
    ''' </summary>
    Private theDestination As W2EFileDestination

    ''' <summary>
    ''' Count of W-2c rows filled for the entity. It keeps the value from an earlier run until a
    ''' builder reassigns it after its own fill, so the loaders that read it must run after that
    ''' assignment.
    ''' </summary>
    Private NumberOfRecordsW2c As Integer
    ''' <summary>
    ''' Kept uncast so that ControlNumbers receives the same object that was passed to the
    ''' constructor.
    ''' </summary>
    Private TaxReturn As Object
    ''' <summary>
    ''' Every table adapter and OleDb query in the class is pointed at this connection.
    ''' </summary>
    Private Connection As OleDbConnection
    ''' <summary>
    ''' Every fill in the class, and the filed-state update, is filtered by this entity.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' Defaults to English. Only the constructor's last branch changes it, and GetTextLanguage
    ''' reads it for every bilingual message.
    ''' </summary>
    Private ENGLanguage As Boolean = True

#End Region

#Region " Constructor "
    ''' <summary>
    ''' The argument is kept as Object for ControlNumbers. The host type decides which return class
    ''' it is cast to for the connection and entity; an object of another class throws an
    ''' InvalidCastException here.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)
        ' The field is assigned before the cast, so it holds the object even when a branch below
        ' throws.
        TaxReturn = theTaxReturn
        ' ANNUAL and PARENT each have a branch, and any other host type falls to the Else. Each
        ' branch declares a local TaxReturn that hides the field, so the field keeps the uncast
        ' object.
        If MyHostType = ReturnType.ANNUAL Then
            Dim TaxReturn As AnnualTaxReturn = theTaxReturn
            ' Only the connection and the entity ID are taken from the cast return. No later
            ' method touches the cast object again.
            Connection = TaxReturn.FileConnection
            EntityID = TaxReturn.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim TaxReturn As PayrollTaxReturn = theTaxReturn
            Connection = TaxReturn.FileConnection
            EntityID = TaxReturn.EntityID
        Else
            Dim TaxReturn As IELTaxReturn = theTaxReturn
            Connection = TaxReturn.FileConnection
            EntityID = TaxReturn.EntityID
            ' Only IEL hosts can switch to Spanish text; other hosts keep English.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Treasury destination; CreateSSADisk below selects the SSA one. Both share CreateDisk.
    ''' </summary>
    Public Function CreateHACDisk() As Boolean
        ' The destination must be set before CreateDisk runs, because CreateDisk reads it for the
        ' R-3 check, the file name and the record layout.
        theDestination = W2EFileDestination.DeptOfTheTreasury
        Return CreateDisk()
    End Function

    ''' <summary>
    ''' Returns True only when the SSA file was written and the forms were marked filed. Any
    ''' declined prompt, validation failure or error returns False.
    ''' </summary>
    Public Function CreateSSADisk() As Boolean
        theDestination = W2EFileDestination.SocialSecurityAdministration
        Return CreateDisk()
    End Function

    ''' <summary>
    ''' Returns the Treasury-layout text whatever the destination; Destination only decides whether
    ''' the R-3 check applies. Like CreateDisk, it assigns control numbers and marks the forms
    ''' filed, but it writes no file and asks no question first.
    ''' </summary>
    Public Function GetDiskString(ByVal Destination As W2EFileDestination) As String
        ' The field is set first so that the R-3 check below sees this call's destination and not
        ' one left by an earlier call.
        theDestination = Destination

        ' ValidateW2c shows its own messages and report. An entity with no forms passes here and
        ' is stopped later by the empty-row check after the fills.
        If ValidateW2c() = False Then
            Return False
        End If

        ' The order matches CreateDisk: validation, then control numbers, then the fills. A False
        ' result stops the run before any record is built.
        Dim ControlNumbers As New ControlNumbers(TaxReturn)
        If ControlNumbers.AssignControlNumbers() = False Then
            Return False
        End If

        ' A fresh dataset and fresh adapters on each call, all bound to the shared connection, so
        ' each run reads the rows as they stand after AssignControlNumbers.
        Dim dsClientData As New dsClientData
        Dim taW2Corr As New tblF499R2cW2c_rptTableAdapter
        Dim taBasicInfo As New tblBasicInfoTableAdapter
        Dim taW2Signature As New qryElectronicFiling_W2cTableAdapter
        Dim taW2cFile As New tblF499R2cW2cTableAdapter
        Dim taR3 As New tblF499R3TableAdapter
        taW2Corr.Connection = Connection
        taBasicInfo.Connection = Connection
        taW2Signature.Connection = Connection
        taW2cFile.Connection = Connection
        taR3.Connection = Connection

        Try
            ' All four fills use EntityID. A failure in any of them goes through MyErrorHandler
            ' and returns before the progress bar is shown.
            taW2Corr.Fill(dsClientData.tblF499R2cW2c_rpt, EntityID)
            taBasicInfo.Fill(dsClientData.tblBasicInfo, EntityID)
            taW2Signature.Fill(dsClientData.qryElectronicFiling_W2c, EntityID)
            taR3.Fill(dsClientData.tblF499R3, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        ' This message is English only, whereas CreateDisk picks its version of the same message
        ' through GetTextLanguage.
        If dsClientData.tblF499R2cW2c_rpt.Rows.Count = 0 Then
            MsgBox("You don't have any W2c forms created!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If

        ' And does not short-circuit, so both sides are always evaluated. The condition is True
        ' only for a Treasury destination with no R-3 row; for the SSA destination the check never
        ' applies.
        If dsClientData.tblF499R3.Rows.Count = 0 And theDestination = W2EFileDestination.DeptOfTheTreasury Then
            MsgBox("In order to create the Electronig Filing to the Deparmtment of Treasury, you should have submitted and filed your annual 499 R-3 for the " & MyCurrentTaxYear & " tax year.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If

        ' Set before the loaders run because RF writes it as the form count.
        NumberOfRecordsW2c = dsClientData.tblF499R2cW2c_rpt.Rows.Count
        Dim ProgressBar As New VALRENO.Utilities.ProgressBar("Electronic Filing", 0, NumberOfRecordsW2c * 3 + 6, 1)
        ProgressBar.Show()

        Try
            ' Starting from an empty builder discards any text left by a previous run on this
            ' instance.
            theFileString = New System.Text.StringBuilder("")

            ' With an empty basic-info table, Rows(0) raises, and the Catch below closes the bar
            ' and returns False.
            LoadW2cSU_Specification(dsClientData.tblBasicInfo.Rows(0))
            ProgressBar.IncreaseProgress()
            theFileString.AppendLine()

            ' For the SSA destination an empty R-3 table was not checked above, so Rows(0) raises
            ' here and the run ends through the Catch, with nothing marked filed.
            LoadW2cPA_Specification(dsClientData.tblBasicInfo.Rows(0), dsClientData.tblF499R3.Rows(0), dsClientData.qryElectronicFiling_W2c.Rows(0))
            ProgressBar.IncreaseProgress()
            theFileString.AppendLine()

            ' Forms are written in the order the fill returned them. Each form gives E0, E1, E2
            ' and E3, and each of those is followed by a line break.
            For Each dr As dsClientData.tblF499R2cW2c_rptRow In dsClientData.tblF499R2cW2c_rpt.Rows

                LoadW2cE0_Specification(dr)
                ProgressBar.IncreaseProgress()
                theFileString.AppendLine()

                LoadW2cE1_Specification(dr)
                ProgressBar.IncreaseProgress()
                theFileString.AppendLine()

                ' E2 takes no progress step; each form counts 3 steps.
                LoadW2cE2_Specification(dr)
                theFileString.AppendLine()

                LoadW2cE3_Specification(dr)
                ProgressBar.IncreaseProgress()
                theFileString.AppendLine()

            Next
            ' RF ends the text with no line break after it and reads the NumberOfRecordsW2c set
            ' above.
            LoadW2cRF_Specification()
            ProgressBar.IncreaseProgress()

        Catch ex As Exception
            ' The bar is closed before the error handler runs, so it is not left open when the
            ' method returns False.
            ProgressBar.Close()
            MyErrorHandler(ex)
            Return False
        End Try

        ProgressBar.Close()

        Try
            ' Forms are marked only after every record was built without error, and they are
            ' stamped with the current time. This method writes no file, so the returned text is
            ' then left to the caller.
            taW2cFile.UpdateEfiledtoTrueState(Date.Now, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        ' The whole Treasury text: SU, PA, four records per form and RF, with a line break after
        ' each record except RF.
        Return theFileString.ToString()

    End Function

#Region " Private Methods "

    ''' <summary>
    ''' Runs the full filing in a fixed order: confirmation, validation, folder choice, overwrite
    ''' prompt, control numbers, data fills, the empty and R-3 checks, record building, file write,
    ''' and marking the forms filed. Each step that fails or is declined returns False, and no later
    ''' step runs. True comes only after the file is written and the forms are marked.
    ''' </summary>
    Private Function CreateDisk() As Boolean
        ' IEL hosts skip both the demo block and the confirmation prompt.
        If MyHostType <> ReturnType.IEL Then
            If MyIsDemo Then
                MsgBox("This feature is not available in DEMO version.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Return False
            ElseIf MsgBox("Are you sure you want to create the Electronic Filing?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.No Then
                Return False
            End If
        End If

        ' For non-IEL hosts this runs after the confirmation, and for IEL hosts it runs first. A
        ' False result means the error report has already been shown and closed.
        If ValidateW2c() = False Then
            Return False
        End If

        ' Any result other than Cancel continues, with SelectedPath as the target folder.
        Dim FolderBrowser As New FolderBrowserDialog
        If FolderBrowser.ShowDialog() = DialogResult.Cancel Then
            Return False
        End If

        ' The target is W2cReport_SSA.txt for the SSA and W2cReport.txt for the Treasury, in the
        ' chosen folder.
        Dim DiskPath As String = Path.Combine(FolderBrowser.SelectedPath, "W2cReport")
        If theDestination = W2EFileDestination.SocialSecurityAdministration Then
            DiskPath &= "_SSA"
        End If
        DiskPath &= ".txt"

        ' Only this one file is deleted. A failed delete is ignored. The writer below then
        ' replaces the file, or fails inside its Try and stops the run.
        If File.Exists(DiskPath) Then
            ' The prompt shows the folder taken from the target path with GetDirectoryName. Only
            ' Yes goes on to the delete.
            If MsgBox(String.Format("Payroll Returns has detected files on {0}. If you proceed all files on {0} will be DELETED. Do you want to continue?", Path.GetDirectoryName(DiskPath)), MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                Try
                    File.Delete(DiskPath)
                Catch
                End Try
            Else
                ' Declining leaves the existing file in place and stops before any control number
                ' is requested.
                Return False
            End If
        End If

        ' Control numbers are assigned only after validation, the folder prompt and the overwrite
        ' prompt, so a rejected or cancelled run assigns none. This runs before the fills, so the
        ' rows read below reflect whatever it stores.
        Dim ControlNumbers As New ControlNumbers(TaxReturn)
        ' If assignment fails, a file deleted above stays deleted and no new one is written.
        If ControlNumbers.AssignControlNumbers() = False Then
            Return False
        End If

        ' These are the same five adapters as in GetDiskString, all sharing the instance
        ' connection. taW2cFile is used only at the end to mark the forms filed.
        Dim dsClientData As New dsClientData
        Dim taW2Corr As New tblF499R2cW2c_rptTableAdapter
        Dim taBasicInfo As New tblBasicInfoTableAdapter
        Dim taW2Signature As New qryElectronicFiling_W2cTableAdapter
        Dim taW2cFile As New tblF499R2cW2cTableAdapter
        Dim taR3 As New tblF499R3TableAdapter
        taW2Corr.Connection = Connection
        taBasicInfo.Connection = Connection
        taW2Signature.Connection = Connection
        taW2cFile.Connection = Connection
        taR3.Connection = Connection

        Try
            ' These fills run after AssignControlNumbers, so a failure here leaves whatever it
            ' stored in place, while no file is written and nothing is marked filed.
            taW2Corr.Fill(dsClientData.tblF499R2cW2c_rpt, EntityID)
            taBasicInfo.Fill(dsClientData.tblBasicInfo, EntityID)
            taW2Signature.Fill(dsClientData.qryElectronicFiling_W2c, EntityID)
            taR3.Fill(dsClientData.tblF499R3, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        If dsClientData.tblF499R2cW2c_rpt.Rows.Count = 0 Then
            ' Reached when validation passed because there were no forms. By then the folder was
            ' chosen, an existing target file may have been deleted, and control numbers were
            ' requested.
            MsgBox(GetTextLanguage("You don't have any W2c forms created!", "No tiene formas de W2c creadas."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
            Return False
        End If

        ' The Treasury PA header reads the first tblF499R3 row, so that destination needs an R-3
        ' record. The SSA layout never reads it.
        If dsClientData.tblF499R3.Rows.Count = 0 And theDestination = W2EFileDestination.DeptOfTheTreasury Then
            MsgBox("In order to create the Electronig Filing to the Deparmtment of Treasury, you should have submitted and filed your annual 499 R-3 for the " & MyCurrentTaxYear & " tax year.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If

        ' This is a field because RCT, RCU and RF read it. It must be set before any loader runs.
        NumberOfRecordsW2c = dsClientData.tblF499R2cW2c_rpt.Rows.Count
        ' The maximum is 3n+6 for both layouts, with n forms. SSA steps 2 (RCA, RCE), then 3 per
        ' form, then 4 (RCT, RCU, RCV, RCF). Treasury steps 2 (SU, PA), then 3 per form, then 4 at
        ' the end. For 10 forms that is 36 steps.
        Dim ProgressBar As New VALRENO.Utilities.ProgressBar("Electronic Filing", 0, NumberOfRecordsW2c * 3 + 6, 1)
        ProgressBar.Show()

        Try
            ' Starting from an empty builder discards any text left by an earlier run on this
            ' instance.
            theFileString = New System.Text.StringBuilder("")

            ' The destination picks the layout. SSA gets RCA and RCE, three records per form, and
            ' four trailers. Treasury gets SU and PA, four records per form, and RF.
            If theDestination = W2EFileDestination.SocialSecurityAdministration Then

                ' An empty basic-info or query table raises on Rows(0). The Catch below reports
                ' it, and nothing is written or marked filed.
                LoadW2RCA_Specification(dsClientData.tblBasicInfo.Rows(0))
                ProgressBar.IncreaseProgress()

                ' In the SSA layout the line break goes before each record after the first. The
                ' file therefore ends right after RCF with no trailing newline. AppendLine adds
                ' Environment.NewLine, which is CR LF on Windows.
                theFileString.AppendLine()
                ' RCE carries the same company block as RCA, but it always writes Address1 before
                ' Address2, whatever MethodOfNotification holds.
                LoadW2RCE_Specification(dsClientData.tblBasicInfo.Rows(0))
                ProgressBar.IncreaseProgress()

                ' Each form adds RCW, RCO and RCS in that order, each preceded by a line break.
                ' With n forms the SSA file holds 2 + 3n + 4 records, so 10 forms give 36 records.
                For Each dr As dsClientData.tblF499R2cW2c_rptRow In dsClientData.tblF499R2cW2c_rpt.Rows

                    theFileString.AppendLine()
                    LoadW2RCW_Specification(dr)
                    ProgressBar.IncreaseProgress()

                    theFileString.AppendLine()
                    LoadW2RCO_Specification(dr)
                    ProgressBar.IncreaseProgress()

                    theFileString.AppendLine()
                    LoadW2RCS_Specification(dr)
                    ProgressBar.IncreaseProgress()

                Next

                theFileString.AppendLine()
                ' All four SSA trailers read the first row of the W-2c query, which supplies the
                ' totals and flags they write. An empty query table raises here, and the run ends
                ' through the Catch.
                LoadW2RCT_Specification(dsClientData.qryElectronicFiling_W2c.Rows(0))
                ProgressBar.IncreaseProgress()

                theFileString.AppendLine()
                LoadW2RCU_Specification(dsClientData.qryElectronicFiling_W2c.Rows(0))
                ProgressBar.IncreaseProgress()

                theFileString.AppendLine()
                ' RCV carries no data, so its content is the same on every run.
                LoadW2RCV_Specification(dsClientData.qryElectronicFiling_W2c.Rows(0))
                ProgressBar.IncreaseProgress()

                theFileString.AppendLine()
                LoadW2RCF_Specification(dsClientData.qryElectronicFiling_W2c.Rows(0))
                ProgressBar.IncreaseProgress()

            Else

                ' SU comes first in the Treasury text and stamps the current date and time into
                ' the record.
                LoadW2cSU_Specification(dsClientData.tblBasicInfo.Rows(0))
                ProgressBar.IncreaseProgress()
                ' The Treasury layout puts the break after each record, so the last E3 ends with
                ' one and RF, written last, does not.
                theFileString.AppendLine()

                ' The R-3 row exists here because the check above stops a Treasury run that has an
                ' empty R-3 table.
                LoadW2cPA_Specification(dsClientData.tblBasicInfo.Rows(0), dsClientData.tblF499R3.Rows(0), dsClientData.qryElectronicFiling_W2c.Rows(0))
                ProgressBar.IncreaseProgress()
                theFileString.AppendLine()

                For Each dr As dsClientData.tblF499R2cW2c_rptRow In dsClientData.tblF499R2cW2c_rpt.Rows

                    LoadW2cE0_Specification(dr)
                    ProgressBar.IncreaseProgress()
                    theFileString.AppendLine()

                    LoadW2cE1_Specification(dr)
                    ProgressBar.IncreaseProgress()
                    theFileString.AppendLine()

                    ' E2 takes no progress step, so each form counts 3 steps across E0, E1 and E3.
                    ' This matches the 3n in the maximum.
                    LoadW2cE2_Specification(dr)
                    theFileString.AppendLine()

                    LoadW2cE3_Specification(dr)
                    ProgressBar.IncreaseProgress()
                    theFileString.AppendLine()

                Next
                LoadW2cRF_Specification()
                ProgressBar.IncreaseProgress()
                ' These three extra steps bring the Treasury path to the same 3n+6 total as the
                ' SSA path, which ends with four trailer records.
                ProgressBar.IncreaseProgress()
                ProgressBar.IncreaseProgress()
                ProgressBar.IncreaseProgress()
            End If

            ' Save file
            Dim fileWriter As New StreamWriter(DiskPath, False)
            ' The whole text is written in one call. StreamWriter's default encoding here is
            ' UTF-8, so any non-ASCII character left in a field takes more than one byte in the
            ' file.
            fileWriter.Write(theFileString.ToString())
            ' Close flushes the text to disk. Only after this does the run go on to mark the forms
            ' filed.
            fileWriter.Close()

        Catch ex As Exception
            ProgressBar.Close()
            MyErrorHandler(ex)
            Return False
        End Try

        ProgressBar.Close()

        Try
            ' Forms are marked filed only after the file is written. If this update fails, the
            ' file stays on disk while the forms remain unmarked.
            taW2cFile.UpdateEfiledtoTrueState(Date.Now, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        ' Shown only after the file is written and the forms are marked. Its language follows
        ' ENGLanguage.
        MsgBox(GetTextLanguage("Electronic file creation was successful.", "Radicación electrónica completada."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        Return True
    End Function

    ' SSA Specifications
    Private Sub LoadW2RCA_Specification(ByVal dr As dsClientData.tblBasicInfoRow)
        ' Every SSA record is 1024 characters. RCA reaches 1024 only when MethodOfNotification and
        ' ResubIndicatorCorr each render as one character, because they are appended without
        ' padding.
        With theFileString
            .Append("RCA")
            ' CompanyIDNumber is padded as stored, without CleanString.
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " "))
            ' PINSocSec is cleaned and then padded to 8 characters.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PINSocSec), 8, " "))
            ' Two blank runs of 4 and 5 characters keep the later columns at their offsets.
            .Append(Utilities.FillBlanks("", 4, " "))
            .Append(Utilities.FillBlanks("", 5, " "))
            ' A fixed two-character literal, the same one that SU writes.
            .Append("99")
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 57, " "))
            ' A MethodOfNotification of 2 swaps the two postal lines, so PostalAddress2 is sent
            ' first. RCE never swaps them.
            If dr.MethodOfNotification = 2 Then
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress2), 22, " "))
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress1), 22, " "))
            Else
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress1), 22, " "))
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress2), 22, " "))
            End If
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalCity), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalState), 2, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalZipCode), 9, " "))
            .Append(Utilities.FillBlanks("", 6, " "))
            .Append(Utilities.FillBlanks("", 23, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 2, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ContactPerson), 27, " "))
            ' ContactPhone is padded as stored, without CleanString, unlike the text fields around
            ' it.
            .Append(Utilities.FillBlanks(dr.ContactPhone, 15, " "))
            .Append(Utilities.FillBlanks("", 5, " "))
            .Append(Utilities.FillBlanks("", 3, " "))
            ' ContactEmail is cleaned and padded to 40 characters.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ContactEmail), 40, " "))
            .Append(Utilities.FillBlanks("", 3, " "))
            .Append(Utilities.FillBlanks("", 10, " "))
            ' Appended as is, not padded. A value longer than one character shifts every later
            ' field of the record.
            .Append(dr.MethodOfNotification)
            .Append(Utilities.FillBlanks(dr.PreparerCode, 1, " "))
            .Append(dr.ResubIndicatorCorr)
            .Append(Utilities.FillBlanks(dr.ResubWFIDCorr, 6, " "))
            ' The fields before this one add up to 323 when the two unpadded values are one
            ' character each, so 701 blanks bring the record to 1024.
            .Append(Utilities.FillBlanks("", 701, " "))
        End With
    End Sub

    ''' <summary>
    ''' Second SSA header record. Its fields before the 797 trailing blanks add up to 3 + 4 + 9 + 9
    ''' + 1 + 9 + 4 + 4 + 57 + 66 + 2 + 9 + 4 + 23 + 15 + 2 + 6 = 227, and 227 + 797 = 1024.
    ''' </summary>
    Private Sub LoadW2RCE_Specification(ByVal dr As dsClientData.tblBasicInfoRow)
        With theFileString
            .Append("RCE")
            ' The year is a fixed literal here and in SU, independent of MyCurrentTaxYear.
            .Append("2011")
            .Append(Utilities.FillBlanks("", 9, " "))
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " "))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("", 9, " "))
            .Append(Utilities.FillBlanks("", 4, " "))
            .Append(Utilities.FillBlanks("", 4, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 57, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress1), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress2), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalCity), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalState), 2, " "))
            .Append(Utilities.FillBlanks(dr.PostalZipCode, 9, " "))
            .Append(Utilities.FillBlanks("", 4, " "))
            .Append(Utilities.FillBlanks("", 23, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 2, " "))
            .Append(Utilities.FillBlanks("", 1, " "))
            ' EmployerCode is padded to a single character.
            .Append(Utilities.FillBlanks(dr.EmployerCode, 1, " "))
            .Append(Utilities.FillBlanks("", 1, " "))
            ' A fixed zero character between two single blanks.
            .Append("0")
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("N", 1, " "))
            .Append(Utilities.FillBlanks("", 797, " "))
        End With
    End Sub

    ''' <summary>
    ''' Per-form SSA record: the identity block, then 11-character money pairs of original and
    ''' corrected values. The fields before the 187-character run add up to 815, and 187 + 6 + 16
    ''' more bring the record to 1024.
    ''' </summary>
    Private Sub LoadW2RCW_Specification(ByVal dr As dsClientData.tblF499R2cW2c_rptRow)
        With theFileString
            .Append("RCW")
            ' The original SSN is sent only when SocSecIncorrFlag is set; otherwise the field is 9
            ' blanks.
            .Append(Utilities.FillBlanks(IIf(dr.SocSecIncorrFlag, Utilities.CleanString(dr.SocialSecurityNo), ""), 9, " "))
            ' The corrected SSN is always sent and is padded without CleanString, while the
            ' original above is cleaned.
            .Append(Utilities.FillBlanks(dr.SocialSecurityNoCorr, 9, " "))
            ' Each original name part is sent only when it differs from the corrected one. The
            ' comparison runs on the raw values, before CleanString.
            .Append(Utilities.FillBlanks(IIf(dr.FirstName <> dr.FirstNameCorr, Utilities.CleanString(dr.FirstName), ""), 15, " "))
            .Append(Utilities.FillBlanks(IIf(dr.MiddleName <> dr.MiddleNameCorr, Utilities.CleanString(dr.MiddleName), ""), 15, " "))
            ' Both surnames are joined with one space into a single 20-character field.
            .Append(Utilities.FillBlanks(IIf(dr.LastFather & " " & dr.LastMother <> dr.LastFatherCorr & " " & dr.LastMotherCorr, Utilities.CleanString(dr.LastFather & " " & dr.LastMother), ""), 20, " "))
            ' The corrected name parts are always sent. RCS, by contrast, sends them only when
            ' NameIncorrFlag is set.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.FirstNameCorr), 15, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.MiddleNameCorr), 15, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.LastFatherCorr & " " & dr.LastMotherCorr), 20, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Address1Corr), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Address2Corr), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CityCorr), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.StateCorr), 2, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ZipCodeCorr), 9, " "))
            ' The address block ends with blank runs, and the first four 11-character money fields
            ' after it stay blank.
            .Append(Utilities.FillBlanks("", 5, " "))
            .Append(Utilities.FillBlanks("", 23, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 2, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            ' Each original/corrected pair is sent only when its flag is set. An unflagged pair is
            ' 22 blanks, not zeros.
            .Append(IIf(dr.SocSecWagesFlag, Utilities.FillCurrency(dr.SocSecWages, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(IIf(dr.SocSecWagesFlag, Utilities.FillCurrency(dr.SocSecWagesCorr, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(IIf(dr.SocSecTaxWithheldFlag, Utilities.FillCurrency(dr.SocSecTaxWithheld, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(IIf(dr.SocSecTaxWithheldFlag, Utilities.FillCurrency(dr.SocSecTaxWithheldCorr, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(IIf(dr.MedWagesTipsFlag, Utilities.FillCurrency(dr.MedWagesTips, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(IIf(dr.MedWagesTipsFlag, Utilities.FillCurrency(dr.MedWagesTipsCorr, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(IIf(dr.MedTaxWithheldFlag, Utilities.FillCurrency(dr.MedTaxWithheld, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(IIf(dr.MedTaxWithheldFlag, Utilities.FillCurrency(dr.MedTaxWithheldCorr, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(IIf(dr.SocSecTipsFlag, Utilities.FillCurrency(dr.SocSecTips, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(IIf(dr.SocSecTipsFlag, Utilities.FillCurrency(dr.SocSecTipsCorr, 11), Utilities.FillBlanks("", 11, " ")))
            ' The remaining money fields of this record are never filled, so the record carries
            ' only the five flagged pairs above.
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 22, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 187, " "))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("", 16, " "))
        End With
    End Sub

    ''' <summary>
    ''' Second per-form SSA record. Only one pair of fields carries data, and 3 + 9 + 22 + 22 + 132
    ''' + 836 = 1024.
    ''' </summary>
    Private Sub LoadW2RCO_Specification(ByVal dr As dsClientData.tblF499R2cW2c_rptRow)
        With theFileString
            .Append("RCO")
            .Append(Utilities.FillBlanks("", 9, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            ' Unreported social security and Medicare tips share one field, so 12.50 and 3.00 are
            ' sent as 15.50. Either flag fills both the original and the corrected field.
            .Append(IIf((dr.UncSocSecTaxTipsFlag Or dr.UncMedTaxTipsFlag), Utilities.FillCurrency(dr.UncSocSecTaxTips + dr.UncMedTaxTips, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(IIf((dr.UncSocSecTaxTipsFlag Or dr.UncMedTaxTipsFlag), Utilities.FillCurrency(dr.UncSocSecTaxTipsCorr + dr.UncMedTaxTipsCorr, 11), Utilities.FillBlanks("", 11, " ")))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 836, " "))
        End With
    End Sub

    ''' <summary>
    ''' Third per-form SSA record. It starts with the fixed literal PR after the type, and several
    ''' fields use "0" as the fill character, so they hold zeros instead of spaces. The field widths
    ''' add up to 1024.
    ''' </summary>
    Private Sub LoadW2RCS_Specification(ByVal dr As dsClientData.tblF499R2cW2c_rptRow)
        With theFileString
            .Append("RCS")
            .Append("PR")
            ' FillBlanks with "0" as the fill character gives a run of zeros, five and then five
            ' more.
            .Append(Utilities.FillBlanks("", 5, "0"))
            .Append(Utilities.FillBlanks("", 5, "0"))
            ' The original SSN follows the same rule as in RCW: it is sent cleaned only when
            ' SocSecIncorrFlag is set.
            .Append(Utilities.FillBlanks(IIf(dr.SocSecIncorrFlag, Utilities.CleanString(dr.SocialSecurityNo), ""), 9, " "))
            .Append(Utilities.FillBlanks(dr.SocialSecurityNoCorr, 9, " "))
            ' The original name parts are sent whether or not they differ from the corrected ones.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.FirstName), 15, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.MiddleName), 15, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.LastFather & " " & dr.LastMother), 20, " "))
            ' Unlike RCW, RCS always sends the original name and sends the corrected name only
            ' when NameIncorrFlag is set.
            .Append(Utilities.FillBlanks(IIf(dr.NameIncorrFlag, Utilities.CleanString(dr.FirstNameCorr), ""), 15, " "))
            .Append(Utilities.FillBlanks(IIf(dr.NameIncorrFlag, Utilities.CleanString(dr.MiddleNameCorr), ""), 15, " "))
            .Append(Utilities.FillBlanks(IIf(dr.NameIncorrFlag, Utilities.CleanString(dr.LastFatherCorr & " " & dr.LastMotherCorr), ""), 20, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Address1Corr), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Address2Corr), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CityCorr), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.StateCorr), 2, " "))
            ' ZipCodeCorr is padded as stored here, while RCW cleans it first.
            .Append(Utilities.FillBlanks(dr.ZipCodeCorr, 9, " "))
            .Append(Utilities.FillBlanks("", 5, " "))
            .Append(Utilities.FillBlanks("", 23, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            ' From here, zero-filled and blank-filled runs alternate, and no other row values are
            ' read.
            .Append(Utilities.FillBlanks("", 2, "0"))
            .Append(Utilities.FillBlanks("", 2, " "))
            .Append(Utilities.FillBlanks("", 6, "0"))
            .Append(Utilities.FillBlanks("", 6, "0"))
            .Append(Utilities.FillBlanks("", 6, " "))
            .Append(Utilities.FillBlanks("", 11, "0"))
            .Append(Utilities.FillBlanks("", 11, "0"))
            .Append(Utilities.FillBlanks("", 2, "0"))
            .Append(Utilities.FillBlanks("", 2, "0"))
            .Append(Utilities.FillBlanks("", 8, "0"))
            .Append(Utilities.FillBlanks("", 8, "0"))
            .Append(Utilities.FillBlanks("", 8, "0"))
            .Append(Utilities.FillBlanks("", 8, "0"))
            .Append(Utilities.FillBlanks("", 10, " "))
            .Append(Utilities.FillBlanks("", 20, " "))
            .Append(Utilities.FillBlanks("", 20, " "))
            .Append(Utilities.FillBlanks("", 12, " "))
            .Append(Utilities.FillBlanks("", 2, " "))
            .Append(Utilities.FillBlanks("", 11, "0"))
            .Append(Utilities.FillBlanks("", 11, "0"))
            .Append(Utilities.FillBlanks("", 11, "0"))
            .Append(Utilities.FillBlanks("", 11, "0"))
            .Append(Utilities.FillBlanks("", 20, "0"))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("", 11, "0"))
            .Append(Utilities.FillBlanks("", 11, "0"))
            .Append(Utilities.FillBlanks("", 7, " "))
            .Append(Utilities.FillBlanks("", 7, " "))
            .Append(Utilities.FillBlanks("", 150, " "))
            .Append(Utilities.FillBlanks("", 150, " "))
            .Append(Utilities.FillBlanks("", 225, " "))
        End With
    End Sub

    ''' <summary>
    ''' SSA total record for the whole file: the form count, 60 blank characters, ten 15-character
    ''' money fields from the query row, then blank runs, with 3 + 7 + 60 + 150 + 390 + 30 + 150 +
    ''' 234 = 1024.
    ''' </summary>
    Private Sub LoadW2RCT_Specification(ByVal dr As dsClientData.qryElectronicFiling_W2cRow)
        With theFileString
            .Append("RCT")
            ' Seven digits, zero padded, so 12 forms give 0000012. Format widens the field past
            ' 9,999,999.
            .Append(Format(NumberOfRecordsW2c, "0000000"))
            Dim Total As Decimal = IIf(dr.WagesFlag <> 0, dr.Wages, 0) + IIf(dr.CommissionsFlag <> 0, dr.Commissions, 0) + IIf(dr.AllowancesFlag <> 0, dr.Allowances, 0) + IIf(dr.TipsFlag <> 0, dr.Tips, 0)
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            ' The query flags are compared as numbers; any value above zero sends the pair.
            .Append(IIf(dr.SocSecWagesFlag > 0, Utilities.FillCurrency(dr.SocSecWages, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(IIf(dr.SocSecWagesFlag > 0, Utilities.FillCurrency(dr.SocSecWagesCorr, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(IIf(dr.SocSecTaxWithheldFlag > 0, Utilities.FillCurrency(dr.SocSecTaxWithheld, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(IIf(dr.SocSecTaxWithheldFlag > 0, Utilities.FillCurrency(dr.SocSecTaxWithheldCorr, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(IIf(dr.MedWagesTipsFlag > 0, Utilities.FillCurrency(dr.MedWagesTips, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(IIf(dr.MedWagesTipsFlag > 0, Utilities.FillCurrency(dr.MedWagesTipsCorr, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(IIf(dr.MedTaxWithheldFlag > 0, Utilities.FillCurrency(dr.MedTaxWithheld, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(IIf(dr.MedTaxWithheldFlag > 0, Utilities.FillCurrency(dr.MedTaxWithheldCorr, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(IIf(dr.SocSecTipsFlag > 0, Utilities.FillCurrency(dr.SocSecTips, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(IIf(dr.SocSecTipsFlag > 0, Utilities.FillCurrency(dr.SocSecTipsCorr, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 30, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))

            .Append(Utilities.FillBlanks("", 234, " "))
        End With
    End Sub

    ''' <summary>
    ''' Second SSA total record: the same seven-digit count as RCT, then one pair of summed tip
    ''' fields among 15-character blank runs, 1024 characters in all.
    ''' </summary>
    Private Sub LoadW2RCU_Specification(ByVal dr As dsClientData.qryElectronicFiling_W2cRow)
        With theFileString
            .Append("RCU")
            ' Same count and format as RCT, so NumberOfRecordsW2c must already be set when the
            ' trailers run.
            .Append(Format(NumberOfRecordsW2c, "0000000"))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            ' Like the per-form RCO field, this sums the social security and Medicare unreported
            ' tips.
            .Append(IIf(dr.UncFlag > 0, Utilities.FillCurrency(dr.UncSocSecTaxTips + dr.UncMedTaxTips, 15), Utilities.FillBlanks("", 15, " ")))
            ' The single UncFlag decides both fields, whereas RCO tests the two per-form tip
            ' flags.
            .Append(IIf(dr.UncFlag > 0, Utilities.FillCurrency(dr.UncSocSecTaxTipsCorr + dr.UncMedTaxTipsCorr, 15), Utilities.FillBlanks("", 15, " ")))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 774, " "))
        End With
    End Sub

    ''' <summary>
    ''' Record type followed by 1021 blanks.
    ''' </summary>
    Private Sub LoadW2RCV_Specification(ByVal dr As dsClientData.qryElectronicFiling_W2cRow)
        With theFileString
            .Append("RCV")
            .Append(Utilities.FillBlanks("", 1021, " "))
        End With
    End Sub

    ''' <summary>
    ''' This total comes from the query's NumberOfRecords, not from NumberOfRecordsW2c as in RCT,
    ''' RCU and RF.
    ''' </summary>
    Private Sub LoadW2RCF_Specification(ByVal dr As dsClientData.qryElectronicFiling_W2cRow)
        With theFileString
            .Append("RCF")
            ' Nine digits, zero padded, so 3 + 9 + 1012 = 1024.
            .Append(Format(dr.NumberOfRecords, "000000000"))
            .Append(Utilities.FillBlanks("", 1012, " "))
        End With
    End Sub

    ''' <summary>
    ''' Treasury records are 550 characters. SU and PA reach 550 only when CompanyIDNumber is
    ''' exactly 9 characters, since it is appended without FillBlanks; the other fields add to 541.
    ''' </summary>
    Private Sub LoadW2cSU_Specification(ByVal dr As dsClientData.tblBasicInfoRow)
        With theFileString
            .Append("SU")
            .Append("2011")
            .Append(dr.CompanyIDNumber)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 57, " "))
            ' Treasury address lines are 40 characters and the city 20, against 22 each in the SSA
            ' records.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress1), 40, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress2), 40, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalCity), 20, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalState), 2, " "))
            .Append(Utilities.FillBlanks(dr.PostalZipCode, 9, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ContactPerson), 27, " "))
            ' ContactPhone gets 10 characters here, against 15 in RCA.
            .Append(Utilities.FillBlanks(dr.ContactPhone, 10, " "))
            .Append(Utilities.FillBlanks("", 5, " "))
            .Append(Utilities.FillBlanks("", 10, " "))
            .Append(Utilities.FillBlanks("", 40, " "))
            .Append("99")
            ' The creation stamp is month and day, two digits each, then the four-digit year, then
            ' the time as HH.mm.ss. For example, 9:05:02 gives 09.05.02. The stamp is 16
            ' characters in all.
            .Append(Format(Date.Now.Month, "00") & Format(Date.Now.Day, "00") & Format(Date.Now.Year, "0000"))
            .Append(Format(Date.Now.Hour, "00") & "." & Format(Date.Now.Minute, "00") & "." & Format(Date.Now.Second, "00"))
            ' 257 blanks end the record at 550.
            .Append(Utilities.FillBlanks("", 257, " "))
        End With
    End Sub

    ''' <summary>
    ''' Treasury employer record. It combines the basic-info row, the first R-3 row and the R-3
    ''' summary query, and gets the W-2c form count from its own adapter.
    ''' </summary>
    Private Sub LoadW2cPA_Specification(ByVal dr As dsClientData.tblBasicInfoRow, ByVal drFR3 As dsClientData.tblF499R3Row, ByVal drSum As dsClientData.qryElectronicFiling_W2cRow)
        ' The summary is filled into its own dataset. That fill passes no EntityID, so the first
        ' row the summary query returns is used.
        Dim dsSummary As New dsClientData
        Dim taSummary As New qrySummary_F499R3TableAdapter
        taSummary.Connection = Connection
        taSummary.Fill(dsSummary.qrySummary_F499R3)
        ' An empty summary table raises here too; the caller's Catch ends the run before the file
        ' is written.
        Dim SummaryR3 As dsClientData.qrySummary_F499R3Row = dsSummary.qrySummary_F499R3.Rows(0)
        Dim taReport2cW2c As New tblF499R2cW2cTableAdapter
        taReport2cW2c.Connection = Connection

        With theFileString
            .Append("PA")
            .Append(dr.CompanyIDNumber)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 57, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress1), 40, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress2), 40, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalCity), 20, " "))
            .Append(Utilities.FillBlanks(dr.PostalState, 2, " "))
            .Append(Utilities.FillBlanks(dr.PostalZipCode, 9, " "))
            ' PhoneNumber fills the phone field here, where SU uses ContactPhone.
            .Append(Utilities.FillBlanks(dr.PhoneNumber, 10, " "))
            ' An empty or unparseable date becomes 00000000. Parsing follows the current culture.
            ' A parsed date is written as two-digit month, two-digit day, then the year, which is
            ' 8 characters for four-digit years.
            If Len(Utilities.IsNull(drFR3.F499R3OperStartingDate, "")) > 0 Then
                Dim startdate As Date
                If Date.TryParse(drFR3.F499R3OperStartingDate, startdate) Then
                    ' With an en-US culture, "3/7/2011" gives 03072011. The same text is parsed
                    ' three times, once for each part.
                    .Append(Microsoft.VisualBasic.Right("00" & Date.Parse(drFR3.F499R3OperStartingDate).Month, 2) & Microsoft.VisualBasic.Right("00" & Date.Parse(drFR3.F499R3OperStartingDate).Day, 2) & Date.Parse(drFR3.F499R3OperStartingDate).Year)
                Else
                    .Append(Utilities.FillBlanks("", 8, "0"))
                End If
            Else
                .Append(Utilities.FillBlanks("", 8, "0"))
            End If
            ' The closing date comes from the basic-info row, not from the R-3 row, and follows
            ' the same empty and parse rules.
            If Len(Utilities.IsNull(dr.OperClosingDate, "")) > 0 Then
                Dim enddate As Date
                If Date.TryParse(dr.OperClosingDate, enddate) Then
                    .Append(Microsoft.VisualBasic.Right("00" & Date.Parse(dr.OperClosingDate).Month, 2) & Microsoft.VisualBasic.Right("00" & Date.Parse(dr.OperClosingDate).Day, 2) & Date.Parse(dr.OperClosingDate).Year)
                Else
                    .Append(Utilities.FillBlanks("", 8, "0"))
                End If
            Else
                .Append(Utilities.FillBlanks("", 8, "0"))
            End If
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PhysicalAddress1), 40, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PhysicalAddress2), 40, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PhysicalCity), 20, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PhysicalState), 2, " "))
            .Append(Utilities.FillBlanks(dr.PhysicalZipCode, 9, " "))
            .Append(Utilities.FillBlanks("", 40, " "))
            ' Y when the R-3 is marked amended, N otherwise.
            If drFR3.F499R3Amended Then
                .Append("Y")
            Else
                .Append("N")
            End If
            ' These totals come from the R-3 summary, not from the W-2c rows. The fifth is the sum
            ' of the first four.
            .Append(Utilities.FillCurrency(SummaryR3.TotalWages, 13))
            .Append(Utilities.FillCurrency(SummaryR3.TotalCommissions, 13))
            .Append(Utilities.FillCurrency(SummaryR3.TotalAllowances, 13))
            .Append(Utilities.FillCurrency(SummaryR3.TotalTips, 13))
            .Append(Utilities.FillCurrency(SummaryR3.TotalWages + SummaryR3.TotalCommissions + SummaryR3.TotalAllowances + SummaryR3.TotalTips, 13))
            ' Each summary total goes into a 13-character field through FillCurrency.
            .Append(Utilities.FillCurrency(SummaryR3.TotalReimbursedExpenses, 13))
            .Append(Utilities.FillCurrency(SummaryR3.TotalTaxWithheld, 13))
            .Append(Utilities.FillCurrency(SummaryR3.TotalRetirementFund, 13))
            .Append(Utilities.FillCurrency(SummaryR3.TotalContCODAPlans, 13))
            .Append(Utilities.FillCurrency(SummaryR3.TotalSalActNo324, 13))
            .Append(Utilities.FillCurrency(SummaryR3.TotalCostPensionAnnuity, 13))
            ' The W-2c form count comes from its own FormCount query on the entity, zero padded to
            ' nine digits, and not from NumberOfRecordsW2c.
            .Append(Format(taReport2cW2c.FormCount(EntityID), "000000000"))
            .Append(Utilities.FillCurrency(SummaryR3.TotalSaveDuplicate, 13))
            ' 28 blanks end the record at 550.
            .Append(Utilities.FillBlanks("", 28, " "))
        End With
    End Sub

    ''' <summary>
    ''' First per-form Treasury record: original identity, corrected identity and address, pension
    ''' date, reason, the two control numbers and the blank-statement mark. Those take 338
    ''' characters, and 212 blanks bring the record to 550.
    ''' </summary>
    Private Sub LoadW2cE0_Specification(ByVal dr As dsClientData.tblF499R2cW2c_rptRow)
        With theFileString
            .Append("E0")
            'Original Record Information
            If dr.SocSecIncorrFlag Then
                ' The original SSN is padded as stored here, while the SSA records clean it.
                .Append(Utilities.FillBlanks(dr.SocialSecurityNo, 9, " "))
            Else
                .Append(Utilities.FillBlanks("", 9, " "))
            End If
            ' NameIncorrFlag decides all four original name parts together. The two surnames stay
            ' in separate 20-character fields instead of being joined as in the SSA layout.
            If dr.NameIncorrFlag Then
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.FirstName), 15, " "))
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.MiddleName), 15, " "))
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.LastFather), 20, " "))
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.LastMother), 20, " "))
            Else
                .Append(Utilities.FillBlanks("", 15, " "))
                .Append(Utilities.FillBlanks("", 15, " "))
                .Append(Utilities.FillBlanks("", 20, " "))
                .Append(Utilities.FillBlanks("", 20, " "))
            End If
            'Corrected Record Information
            .Append(Utilities.FillBlanks(dr.SocialSecurityNoCorr, 9, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.FirstNameCorr), 15, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.MiddleNameCorr), 15, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.LastFatherCorr), 20, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.LastMotherCorr), 20, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Address1Corr), 40, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Address2Corr), 40, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CityCorr), 20, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.StateCorr), 2, " "))
            .Append(Utilities.FillBlanks(dr.ZipCodeCorr, 9, " "))
            'Pension Plan Information
            If Len(Utilities.IsNull(dr.DatePenStart, "")) > 0 Then
                Dim PenStartDate As Date
                If Date.TryParse(dr.DatePenStart, PenStartDate) Then
                    .Append(Microsoft.VisualBasic.Right("00" & Date.Parse(dr.DatePenStart).Month, 2) & Microsoft.VisualBasic.Right("00" & Date.Parse(dr.DatePenStart).Day, 2) & Date.Parse(dr.DatePenStart).Year)
                Else
                    .Append(Utilities.FillBlanks("", 8, "0"))
                End If
            Else
                .Append(Utilities.FillBlanks("", 8, "0"))
            End If
            ' ReasonsChange is cleaned and padded to 40 characters.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ReasonsChange), 40, " "))
            'Control Number Information
            .Append((Utilities.IsNull(dr.ControlNumberCorr, 0)).ToString.PadLeft(9, "0"c))
            .Append((Utilities.IsNull(dr.ControlNumber, 0)).ToString.PadLeft(9, "0"c))
            'Blank Statement Information
            If dr.CostPensionAnnuityFlag And dr.CostPensionAnnuityCorr = 0 And dr.WagesFlag And dr.WagesCorr = 0 And dr.CommissionsFlag And dr.CommissionsCorr = 0 And dr.AllowancesFlag And dr.AllowancesCorr = 0 And dr.TipsFlag And dr.TipsCorr = 0 And dr.ReimbursedExpensesFlag And dr.ReimbursedExpensesCorr = 0 And dr.TaxWithheldFlag And dr.TaxWithheldCorr = 0 And dr.RetirementFundFlag And dr.RetirementFundCorr = 0 And dr.ContCODAPlansFlag And dr.ContCODAPlansCorr = 0 And dr.SocSecWagesFlag And dr.SocSecWagesCorr = 0 And dr.MedWagesTipsFlag And dr.MedWagesTipsCorr = 0 And dr.MedTaxWithheldFlag And dr.MedTaxWithheldCorr = 0 And dr.SocSecTipsFlag And dr.SocSecTipsCorr = 0 And dr.UncSocSecTaxTipsFlag And dr.UncSocSecTaxTipsCorr = 0 And dr.UncMedTaxTipsFlag And dr.UncMedTaxTipsCorr = 0 And dr.SalActNo324Flag And dr.SalActNo324Corr = 0 Then
                .Append("X")
            Else
                .Append(Utilities.FillBlanks("", 1, " "))
            End If
            .Append(Utilities.FillBlanks("", 212, " "))
        End With
    End Sub

    ''' <summary>
    ''' Original amounts: 22 fields of 11 characters in a fixed order that E2 and E3 repeat, then
    ''' 306 blanks, so 2 + 242 + 306 = 550.
    ''' </summary>
    Private Sub LoadW2cE1_Specification(ByVal dr As dsClientData.tblF499R2cW2c_rptRow)
        With theFileString
            .Append("E1")
            ' Every original amount is sent, whatever its correction flag says.
            .Append(Utilities.FillCurrency(dr.CostPensionAnnuity, 11))
            .Append(Utilities.FillCurrency(dr.Wages, 11))
            .Append(Utilities.FillCurrency(dr.Commissions, 11))
            .Append(Utilities.FillCurrency(dr.Allowances, 11))
            .Append(Utilities.FillCurrency(dr.Tips, 11))
            ' The original total of wages, commissions, allowances and tips, e.g. 30,000 + 1,000 +
            ' 0 + 500 = 31,500.
            .Append(Utilities.FillCurrency(dr.Wages + dr.Commissions + dr.Allowances + dr.Tips, 11))
            .Append(Utilities.FillCurrency(dr.ReimbursedExpenses, 11))
            .Append(Utilities.FillCurrency(dr.TaxWithheld, 11))
            .Append(Utilities.FillCurrency(dr.RetirementFund, 11))
            .Append(Utilities.FillCurrency(dr.ContCODAPlans, 11))
            .Append(Utilities.FillCurrency(dr.SalActNo324, 11))
            .Append(Utilities.FillCurrency(dr.SocSecWages, 11))
            .Append(Utilities.FillCurrency(dr.SocSecTaxWithheld, 11))
            .Append(Utilities.FillCurrency(dr.MedWagesTips, 11))
            .Append(Utilities.FillCurrency(dr.MedTaxWithheld, 11))
            .Append(Utilities.FillCurrency(dr.SocSecTips, 11))
            .Append(Utilities.FillCurrency(dr.UncSocSecTaxTips, 11))
            .Append(Utilities.FillCurrency(dr.UncMedTaxTips, 11))
            ' A fixed "0" in an 11-character slot keeps the later columns in place. E2 and E3 do
            ' the same.
            .Append(Utilities.FillBlanks("0", 11, " "))
            .Append(Utilities.FillCurrency(dr.HealthCoverage, 11))
            .Append(Utilities.FillCurrency(dr.Contributions, 11))
            .Append(Utilities.FillCurrency(dr.SaveDuplicate, 11))
            .Append(Utilities.FillBlanks("", 306, " "))
        End With
    End Sub

    ''' <summary>
    ''' Corrected amounts in the same field order as E1, 550 characters in all.
    ''' </summary>
    Private Sub LoadW2cE2_Specification(ByVal dr As dsClientData.tblF499R2cW2c_rptRow)
        ' CorrWages starts at zero, the Decimal default, and takes one value from each of the four
        ' wage parts.
        Dim CorrWages As Decimal
        With theFileString
            .Append("E2")
            ' Corrected amounts are sent as stored, flagged or not. Only the total below looks at
            ' the flags.
            .Append(Utilities.FillCurrency(dr.CostPensionAnnuityCorr, 11))
            .Append(Utilities.FillCurrency(dr.WagesCorr, 11))
            .Append(Utilities.FillCurrency(dr.CommissionsCorr, 11))
            .Append(Utilities.FillCurrency(dr.AllowancesCorr, 11))
            .Append(Utilities.FillCurrency(dr.TipsCorr, 11))
            ' The corrected total uses each corrected amount where its flag is set and the
            ' original otherwise. For example, wages 30,000 corrected to 32,000 (flagged), plus
            ' unflagged commissions 1,000, allowances 0 and tips 500, gives 33,500.
            If dr.WagesFlag Then
                CorrWages = CorrWages + dr.WagesCorr
            Else
                CorrWages = CorrWages + dr.Wages
            End If
            If dr.CommissionsFlag Then
                CorrWages = CorrWages + dr.CommissionsCorr
            Else
                CorrWages = CorrWages + dr.Commissions
            End If
            If dr.AllowancesFlag Then
                CorrWages = CorrWages + dr.AllowancesCorr
            Else
                CorrWages = CorrWages + dr.Allowances
            End If
            If dr.TipsFlag Then
                CorrWages = CorrWages + dr.TipsCorr
            Else
                CorrWages = CorrWages + dr.Tips
            End If
            ' With none of the four flags set, the corrected total is sent as zero.
            If (dr.WagesFlag Or dr.CommissionsFlag Or dr.AllowancesFlag Or dr.TipsFlag) Then
                .Append(Utilities.FillCurrency(CorrWages, 11))
            Else
                .Append(Utilities.FillCurrency(0D, 11))
            End If
            .Append(Utilities.FillCurrency(dr.ReimbursedExpensesCorr, 11))
            .Append(Utilities.FillCurrency(dr.TaxWithheldCorr, 11))
            .Append(Utilities.FillCurrency(dr.RetirementFundCorr, 11))
            .Append(Utilities.FillCurrency(dr.ContCODAPlansCorr, 11))
            .Append(Utilities.FillCurrency(dr.SalActNo324Corr, 11))
            .Append(Utilities.FillCurrency(dr.SocSecWagesCorr, 11))
            .Append(Utilities.FillCurrency(dr.SocSecTaxWithheldCorr, 11))
            .Append(Utilities.FillCurrency(dr.MedWagesTipsCorr, 11))
            .Append(Utilities.FillCurrency(dr.MedTaxWithheldCorr, 11))
            .Append(Utilities.FillCurrency(dr.SocSecTipsCorr, 11))
            .Append(Utilities.FillCurrency(dr.UncSocSecTaxTipsCorr, 11))
            .Append(Utilities.FillCurrency(dr.UncMedTaxTipsCorr, 11))
            .Append(Utilities.FillBlanks("0", 11, " "))
            .Append(Utilities.FillCurrency(dr.HealthCoverageCorr, 11))
            .Append(Utilities.FillCurrency(dr.ContributionsCorr, 11))
            .Append(Utilities.FillCurrency(dr.SaveDuplicateCorr, 11))
            .Append(Utilities.FillBlanks("", 306, " "))
        End With
    End Sub

    ''' <summary>
    ''' Differences for the same 22 fields, each taken from a Diff column of the row, not computed
    ''' here. 2 + 22 × 12 + 284 = 550.
    ''' </summary>
    Private Sub LoadW2cE3_Specification(ByVal dr As dsClientData.tblF499R2cW2c_rptRow)
        With theFileString
            .Append("E3")
            ' Every E3 field is 12 characters. A negative amount uses width 12; any other amount
            ' gets "+" plus 11, so zero is sent with a plus sign.
            If dr.CostPensionAnnuityDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.CostPensionAnnuityDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.CostPensionAnnuityDiff, 11))
            End If
            If dr.WagesDiff < 0 Then
                ' A wages difference of -1,500 takes this branch, while +2,000 or 0 takes the plus
                ' branch.
                .Append(Utilities.FillCurrency(dr.WagesDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.WagesDiff, 11))
            End If
            If dr.CommissionsDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.CommissionsDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.CommissionsDiff, 11))
            End If
            If dr.AllowancesDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.AllowancesDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.AllowancesDiff, 11))
            End If
            If dr.TipsDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.TipsDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.TipsDiff, 11))
            End If
            If dr.TotalWagesDiff < 0 Then
                ' The total difference is forced to +0 when none of the four wage flags is set,
                ' matching E2.
                If (dr.WagesFlag Or dr.CommissionsFlag Or dr.AllowancesFlag Or dr.TipsFlag) Then
                    .Append(Utilities.FillCurrency(dr.TotalWagesDiff, 12))
                Else
                    .Append("+" & Utilities.FillCurrency(0D, 11))
                End If
            Else
                If (dr.WagesFlag Or dr.CommissionsFlag Or dr.AllowancesFlag Or dr.TipsFlag) Then
                    .Append("+" & Utilities.FillCurrency(dr.TotalWagesDiff, 11))
                Else
                    .Append("+" & Utilities.FillCurrency(0D, 11))
                End If
            End If
            If dr.ReimbursedExpensesDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.ReimbursedExpensesDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.ReimbursedExpensesDiff, 11))
            End If
            If dr.TaxWithheldDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.TaxWithheldDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.TaxWithheldDiff, 11))
            End If
            If dr.RetirementFundDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.RetirementFundDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.RetirementFundDiff, 11))
            End If
            If dr.ContCODAPlansDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.ContCODAPlansDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.ContCODAPlansDiff, 11))
            End If
            If dr.SalActNo324Diff < 0 Then
                .Append(Utilities.FillCurrency(dr.SalActNo324Diff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.SalActNo324Diff, 11))
            End If
            If dr.SocSecWagesDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.SocSecWagesDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.SocSecWagesDiff, 11))
            End If
            If dr.SocSecTaxWithheldDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.SocSecTaxWithheldDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.SocSecTaxWithheldDiff, 11))
            End If
            If dr.MedWagesTipsDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.MedWagesTipsDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.MedWagesTipsDiff, 11))
            End If
            If dr.MedTaxWithheldDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.MedTaxWithheldDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.MedTaxWithheldDiff, 11))
            End If
            If dr.SocSecTipsDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.SocSecTipsDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.SocSecTipsDiff, 11))
            End If
            If dr.UncSocSecTaxTipsDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.UncSocSecTaxTipsDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.UncSocSecTaxTipsDiff, 11))
            End If
            If dr.UncMedTaxTipsDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.UncMedTaxTipsDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.UncMedTaxTipsDiff, 11))
            End If
            ' A fixed "0" in a 12-character slot, matching the width of the signed fields.
            .Append(Utilities.FillBlanks("0", 12, " "))
            If dr.HealthCoverageDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.HealthCoverageDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.HealthCoverageDiff, 11))
            End If
            If dr.ContributionsDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.ContributionsDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.ContributionsDiff, 11))
            End If
            If dr.SaveDuplicateDiff < 0 Then
                .Append(Utilities.FillCurrency(dr.SaveDuplicateDiff, 12))
            Else
                .Append("+" & Utilities.FillCurrency(dr.SaveDuplicateDiff, 11))
            End If
            ' 284 blanks end the record at 550.
            .Append(Utilities.FillBlanks("", 284, " "))
        End With
    End Sub

    ''' <summary>
    ''' 2 + 9 + 539 = 550. The count is forms, not lines: 10 forms give 000000010 although 40 E
    ''' records were written.
    ''' </summary>
    Private Sub LoadW2cRF_Specification()
        With theFileString
            .Append("RF")
            ' Reads NumberOfRecordsW2c, which must be set before the first record is built.
            .Append(Format(NumberOfRecordsW2c, "000000000"))
            .Append(Utilities.FillBlanks("", 539, " "))
        End With
    End Sub

    ''' <summary>
    ''' Empty input gives 00000000. Any other value must parse, or Date.Parse throws. A Nothing
    ''' value throws on Length.
    ''' </summary>
    Private Function FormatDate(ByVal value As String) As String
        If value.Length = 0 Then Return "00000000"
        ' Parses the same text three times. With an en-US culture, "12/31/2011" gives 12312011.
        Return Date.Parse(value).Month.ToString().PadLeft(2, "0"c) & Date.Parse(value).Day.ToString().PadLeft(2, "0"c) & Date.Parse(value).Year.ToString()
    End Function

    ''' <summary>
    ''' Returns the configured sort fields for the W-2c table as one comma-separated list; rows A
    ''' and B give "A, B". With no rows it falls back to SocialSecurityNoCorr.
    ''' </summary>
    Private Function GetSortSettings() As Object
        Dim ds As New dsClientData
        ' The filter uses the TableName of tblF499R2cW2c, not of the report table, and the rows
        ' come back by SortOrder, so the list keeps that order.
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & ds.tblF499R2cW2c.TableName & "' ORDER BY SortOrder", Connection)
        Dim sortString As String = ""
        da.Fill(ds.tblSortSettings)
        If ds.tblSortSettings.Rows.Count > 0 Then
            For Each dr As dsClientData.tblSortSettingsRow In ds.tblSortSettings.Rows
                ' Each FieldName is followed by a comma and a space.
                sortString &= dr.FieldName & ", "
            Next
            ' Drops the trailing ", " left by the loop.
            sortString = sortString.Substring(0, sortString.Length - 2)
        Else
            sortString = "SocialSecurityNoCorr"
        End If
        Return sortString
    End Function

#End Region


#Region " Validation "

    ''' <summary>
    ''' Checks every W-2c of the entity, gathers one error row per failing form, and shows them in a
    ''' report. It returns False only when errors were found, so callers stop before assigning
    ''' control numbers.
    ''' </summary>
    Public Function ValidateW2c() As Boolean
        Dim ds As New dsClientData
        Dim ta As New tblF499R2cW2c_rptTableAdapter
        ' Errors are collected in the import-error table, which becomes the data source of
        ' rptImportError below.
        Dim dtError As New dsImport.tblImportErrorDataTable
        Dim drError As dsImport.tblImportErrorRow
        Dim dr As dsClientData.tblPayrollSettingsRow
        Dim taPayrollSettings As New tblPayrollSettingsTableAdapter
        taPayrollSettings.Connection = Connection
        ' The entity needs a payroll settings row; the social security limits below come from it.
        dr = taPayrollSettings.GetTable(EntityID).Rows(0)
        ta.Connection = Connection
        ' Uses the same query and entity as the builders, so the forms checked here are the forms
        ' they write.
        ta.Fill(ds.tblF499R2cW2c_rpt, EntityID)

        If ds.tblF499R2cW2c_rpt.Rows.Count = 0 Then
            MsgBox(GetTextLanguage("You have not created any forms F499 R-2c/W-2c.", "Usted no tiene formas F499 R-2c/W-2c creadas."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
            ' Having no forms is not a validation failure. This returns True, and CreateDisk stops
            ' at its own empty-row check only after the folder and control-number steps.
            Return True
        End If

        Dim j As Integer = 0
        ' The maximum is the form count, and each form steps the bar once at the end of the loop.
        Dim ProgressBar As New VALRENO.Utilities.ProgressBar(GetTextLanguage("Validating F499 R-2c/W-2c...", "Validando F499 R-2c/W-2c..."), 0, ds.tblF499R2cW2c_rpt.Rows.Count, 1)
        ProgressBar.Show()
        For Each dsRow As dsClientData.tblF499R2cW2c_rptRow In ds.tblF499R2cW2c_rpt.Rows
            j = j + 1
            ' A new row is created for each form, and it is added to the table only if that form
            ' raised an error.
            drError = dtError.NewtblImportErrorRow
            ' LineNumber is the form's position in the list, so forms without errors leave gaps in
            ' the numbering.
            drError.LineNumber = j
            ' Error rows are labelled with the corrected SSN.
            drError.SocialSecurityNo = dsRow.SocialSecurityNoCorr
            Dim errorCount As Integer = 0
            ' The corrected SSN must be exactly 9 characters; the characters themselves are not
            ' checked.
            If dsRow.SocialSecurityNoCorr.Length <> 9 Then
                drError.SocialSecurityNoFlag = True
                errorCount += 1
            End If
            ' The corrected first name needs at least 2 characters.
            If dsRow.FirstNameCorr.Length < 2 Then
                drError.FirstNameFlag = True
                errorCount += 1
            End If

            ' An empty corrected first address line counts as one error.
            If dsRow.Address1Corr.Length = 0 Then
                drError.Address1Flag = True
                errorCount += 1
            End If

            ' This check fires only when Address1Corr is also empty, so a form with Address2Corr
            ' but no Address1Corr counts two errors while setting the one flag.
            If dsRow.Address2Corr.Length > 0 And dsRow.Address1Corr.Length = 0 Then
                drError.Address1Flag = True
                errorCount += 1
            End If

            ' The corrected city must not be empty.
            If dsRow.CityCorr.Length = 0 Then
                drError.CityFlag = True
                errorCount += 1
            End If

            ' The corrected state must be exactly two characters.
            If dsRow.StateCorr.Length <> 2 Then
                drError.StateFlag = True
                errorCount += 1
            End If

            ' The zip length must be 5 or 9; the characters themselves are not checked.
            If dsRow.ZipCodeCorr.Length <> 5 And dsRow.ZipCodeCorr.Length <> 9 Then
                drError.ZipCodeFlag = True
                errorCount += 1
            End If
            ' A blank statement skips the amount checks, but the name and address checks above
            ' still apply.
            If dsRow.CostPensionAnnuityFlag And dsRow.CostPensionAnnuityCorr = 0 And dsRow.WagesFlag And dsRow.WagesCorr = 0 And dsRow.CommissionsFlag And dsRow.CommissionsCorr = 0 And dsRow.AllowancesFlag And dsRow.AllowancesCorr = 0 And dsRow.TipsFlag And dsRow.TipsCorr = 0 And dsRow.ReimbursedExpensesFlag And dsRow.ReimbursedExpensesCorr = 0 And dsRow.TaxWithheldFlag And dsRow.TaxWithheldCorr = 0 And dsRow.RetirementFundFlag And dsRow.RetirementFundCorr = 0 And dsRow.ContCODAPlansFlag And dsRow.ContCODAPlansCorr = 0 And dsRow.SocSecWagesFlag And dsRow.SocSecWagesCorr = 0 And dsRow.MedWagesTipsFlag And dsRow.MedWagesTipsCorr = 0 And dsRow.MedTaxWithheldFlag And dsRow.MedTaxWithheldCorr = 0 And dsRow.SocSecTipsFlag And dsRow.SocSecTipsCorr = 0 And dsRow.UncSocSecTaxTipsFlag And dsRow.UncSocSecTaxTipsCorr = 0 And dsRow.UncMedTaxTipsFlag And dsRow.UncMedTaxTipsCorr = 0 And dsRow.SalActNo324Flag And dsRow.SalActNo324Corr = 0 Then
            Else
                ' Each amount is the corrected value when its flag is set and the original
                ' otherwise, so the checks run against what the form ends up reporting.
                Dim Wages, Commissions, Allowances, Tips, TaxWithheld, SocSecWages, RetirementFund, SocSecTaxWithheld, ContCODAPlans, SocSecTips, MedWagesTips As Decimal
                ' Wages is the corrected value when flagged, else the original. The ten
                ' assignments below follow the same pattern.
                If dsRow.WagesFlag Then
                    Wages = dsRow.WagesCorr
                Else
                    Wages = dsRow.Wages
                End If
                If dsRow.CommissionsFlag Then
                    Commissions = dsRow.CommissionsCorr
                Else
                    Commissions = dsRow.Commissions
                End If
                If dsRow.AllowancesFlag Then
                    Allowances = dsRow.AllowancesCorr
                Else
                    Allowances = dsRow.Allowances
                End If
                If dsRow.TipsFlag Then
                    Tips = dsRow.TipsCorr
                Else
                    Tips = dsRow.Tips
                End If
                If dsRow.TaxWithheldFlag Then
                    TaxWithheld = dsRow.TaxWithheldCorr
                Else
                    TaxWithheld = dsRow.TaxWithheld
                End If
                If dsRow.SocSecWagesFlag Then
                    SocSecWages = dsRow.SocSecWagesCorr
                Else
                    SocSecWages = dsRow.SocSecWages
                End If

                If dsRow.RetirementFundFlag Then
                    RetirementFund = dsRow.RetirementFundCorr
                Else
                    RetirementFund = dsRow.RetirementFund
                End If

                If dsRow.SocSecTaxWithheldFlag Then
                    SocSecTaxWithheld = dsRow.SocSecTaxWithheldCorr
                Else
                    SocSecTaxWithheld = dsRow.SocSecTaxWithheld
                End If

                If dsRow.ContCODAPlansFlag Then
                    ContCODAPlans = dsRow.ContCODAPlansCorr
                Else
                    ContCODAPlans = dsRow.ContCODAPlans
                End If

                If dsRow.SocSecTipsFlag Then
                    SocSecTips = dsRow.SocSecTipsCorr
                Else
                    SocSecTips = dsRow.SocSecTips
                End If

                If dsRow.MedWagesTipsFlag Then
                    MedWagesTips = dsRow.MedWagesTipsCorr
                Else
                    MedWagesTips = dsRow.MedWagesTips
                End If

                ' Tax withheld, and below it the retirement fund, may not exceed wages +
                ' commissions + allowances + tips.
                If TaxWithheld > Wages + Commissions + Allowances + Tips Then
                    errorCount += 1
                    drError.TaxWithheldFlag = True
                End If

                If RetirementFund > Wages + Commissions + Allowances + Tips Then
                    errorCount += 1
                    drError.RetirementFundFlag = True
                End If

                ' MaxSocialSecurity from the payroll settings row caps social security wages. With
                ' a cap of 100,000, 100,000 passes and 100,000.01 fails.
                If SocSecWages > dr.MaxSocialSecurity Then
                    errorCount += 1
                    drError.SocSecWagesFlag = True
                End If

                ' MaxSocSecTaxWith caps the social security tax withheld in the same way.
                If SocSecTaxWithheld > dr.MaxSocSecTaxWith Then
                    errorCount += 1
                    drError.SocSecTaxWithheldFlag = True
                End If

                ' Tips are checked against the same cap as wages.
                If SocSecTips > dr.MaxSocialSecurity Then
                    errorCount += 1
                    drError.SocSecTipsFlag = True
                End If
                ' Medicare wages must cover social security wages plus tips. For example, 40,000 +
                ' 2,000 = 42,000, so a Medicare amount of 41,000 fails.
                If MedWagesTips < SocSecTips + SocSecWages Then
                    errorCount += 1
                    drError.MedWagesTipsFlag = True
                End If
                ' The cap also applies to the sum. With a limit of 100,000, wages of 95,000 and
                ' tips of 8,000 each pass alone but fail together, which flags both.
                If SocSecTips + SocSecWages > dr.MaxSocialSecurity Then
                    errorCount += 1
                    drError.SocSecWagesFlag = True
                    drError.SocSecTipsFlag = True
                End If
            End If
            ' A form gets one row holding every flag it raised; forms without errors add none.
            If errorCount > 0 Then
                ' errorCount only decides whether the row is kept; its value is not stored in the
                ' row.
                dtError.Rows.Add(drError)
            End If

            ProgressBar.IncreaseProgress()
        Next
        ProgressBar.Close()

        ' Any error row blocks the filing, and the report lists every failing form at once.
        If dtError.Rows.Count > 0 Then
            MsgBox(GetTextLanguage("Errors were found during validation of 499R-2c/W-2c. Please reffer to following error report and verify your information.", "Se encontraron errores en la validación de las W2c. Refiérase al siguiente reporte."), MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Dim rptImportError As New rptImportError
            Dim taBasicInfo As New tblBasicInfoTableAdapter
            taBasicInfo.Connection = Connection
            ' The company name becomes the report's first parameter.
            Dim CompName As String = taBasicInfo.GetCompanyName(EntityID)
            ProgressBar.IncreaseProgress()
            ' A missing name is replaced with an empty string before it is passed to the report.
            If CompName Is Nothing Then CompName = ""
            ProgressBar.IncreaseProgress()
            ' The report receives a copy of the error rows, not the table itself.
            rptImportError.SetDataSource(dtError.CopyToDataTable())
            rptImportError.SetParameterValue(0, CompName)
            ProgressBar.IncreaseProgress()
            Dim viewer As New VALRENO.Utilities.ReportPreview(rptImportError, "F499R-2c/W-2c Error")
            ' ShowDialog blocks until the viewer is closed.
            viewer.ShowDialog()
            ' Returns only after the user closes the report viewer.
            Return False
        End If

        ' Reached when the entity has forms and none of them raised an error.
        Return True

    End Function

#End Region

    ''' <summary>
    ''' Picks the text by ENGLanguage, which is set only in the constructor.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        ' Returns English when ENGLanguage is True and Spanish otherwise. Non-IEL hosts always get
        ' English, because only the constructor's IEL branch can clear the flag.
        If ENGLanguage = True Then Return parEnglishText
        Return parSpanishText
    End Function


End Class
