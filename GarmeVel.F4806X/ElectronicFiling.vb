' Validates a company's 480.6A, 480.6B, 480.6C and 480.6D forms and turns them into fixed-width
' text records for electronic filing, then marks the forms as filed and writes a log row per type.
' CreateDisk and CreateDiskIEL drive the flow: check the company's basic data and each selected
' form type, assign control numbers, read detail and summary rows, and let the Load*_Specification
' subs append records to shared StringBuilder fields. Each form gets one detail record, and each
' selected type gets one 4805 summary record. CreateDisk saves the text to a chosen folder, while
' CreateDiskIEL returns it through ByRef strings. The type codes "2", "3", "5" and "X" stand for
' A, B, C and D throughout, and every query uses the Connection and EntityID fixed by the
' constructor.
#Region " Imports "

Imports System.IO
Imports System.Data.OleDb
Imports VALRENO.Utilities

#End Region

Public Class ElectronicFiling

#Region " Global Variables "
    ''' <summary>
    ''' Detail-record builders, one per form type. CreateDisk and CreateDiskIEL create a fresh
    ''' builder only for a selected type, just before calling the matching Load4806*_Specification,
    ''' which appends to it. A Load sub reached without that step would find Nothing here.
    ''' </summary>
    Dim the4806AString As System.Text.StringBuilder
    Dim the4806BString As System.Text.StringBuilder
    Dim the4806CString As System.Text.StringBuilder
    Dim the4806DString As System.Text.StringBuilder
    ''' <summary>
    ''' Collects the 4805 summary records, one per selected type in A, B, C, D order, each followed
    ''' by a line break. Unlike the detail builders it is recreated on every run, before any type
    ''' branch, so summaries from an earlier call never carry over.
    ''' </summary>
    Dim the4805String As System.Text.StringBuilder
    ''' <summary>
    ''' Set to the type code ("2", "3", "5" or "X") just before each InsertEFConfirmRecord call, so
    ''' after a run it holds the last type that was logged.
    ''' </summary>
    Dim EFL_FormType As String   'Used to hold value of the Electronic Filing Log.
    ''' <summary>
    ''' Shared by every Load*_Specification sub for FillBlanks, FillCurrency and CleanString.
    ''' </summary>
    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Chooses which text GetTextLanguage returns. Only CreateDiskIEL sets it from the UI culture,
    ''' so on an instance used only through CreateDisk the validators' messages stay in English.
    ''' </summary>
    Dim ENGLanguage As Boolean = True
#End Region

    ''' <summary>
    ''' Kept as Object because its concrete type depends on MyHostType. The object is passed
    ''' unchanged to ControlNumbers.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDbConnection
    Private EntityID As Integer

#Region " Properties "

    ''' <summary>
    ''' MyHostType picks the cast: ANNUAL expects an AnnualTaxReturn, PARENT an
    ''' InformativeTaxReturn, and anything else an IELTaxReturn. CType throws InvalidCastException
    ''' if the object does not match. Each branch copies the same two members, so every later query
    ''' in the class runs on that connection for that entity.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)
        TaxReturn = theTaxReturn

        If MyHostType = ReturnType.ANNUAL Then
            Dim h As AnnualTaxReturn = CType(TaxReturn, AnnualTaxReturn)
            Connection = h.FileConnection
            EntityID = h.EntityID
        Else
            If MyHostType = ReturnType.PARENT Then
                Dim h As InformativeTaxReturn = CType(TaxReturn, InformativeTaxReturn)
                Connection = h.FileConnection
                EntityID = h.EntityID
            Else
                Dim h As IELTaxReturn = CType(TaxReturn, IELTaxReturn)
                Connection = h.FileConnection
                EntityID = h.EntityID
            End If
        End If
    End Sub


#End Region

#Region " Functions "

    ''' <summary>
    ''' Builds the same 4805 and 4806 texts as CreateDisk but returns them through the ByRef strings
    ''' instead of writing files, and its messages follow the UI language. It has no demo check,
    ''' confirmation prompt or folder prompt. Only the strings for selected types are assigned; the
    ''' others keep whatever the caller passed in. It returns True only after the filed-status
    ''' updates and log rows succeed.
    ''' </summary>
    Public Function CreateDiskIEL(ByVal F4806A As Boolean, ByVal F4806B As Boolean, ByVal F4806C As Boolean, _
                               ByVal F4806D As Boolean, ByRef F4806Atxt As String, ByRef F4806Btxt As String, _
                               ByRef F4806Ctxt As String, ByRef F4806Dtxt As String, ByRef F4805txt As String) As Boolean

        Dim F4806AFile As String
        Dim F4806BFile As String
        Dim F4806CFile As String
        Dim F4806DFile As String
        Dim F4805File As String

        ' Recomputed on every call. A UI culture whose two-letter language name is "en" gives
        ' English, and any other gives Spanish. The flag keeps that value for later validator
        ' messages on this instance.
        ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)

        ' File names use the third and fourth characters of CurrentTaxYear, so "2011" gives
        ' "F4806AY11.txt". CurrentTaxYear must have at least four characters, or Substring throws
        ' before any validation runs.
        F4806AFile = "F4806AY" & CurrentTaxYear.Substring(2, 2) & ".txt"
        F4806BFile = "F4806BY" & CurrentTaxYear.Substring(2, 2) & ".txt"
        F4806CFile = "F4806CY" & CurrentTaxYear.Substring(2, 2) & ".txt"
        F4806DFile = "F4806DY" & CurrentTaxYear.Substring(2, 2) & ".txt"
        F4805File = "F4805Y" & CurrentTaxYear.Substring(2, 2) & ".txt"

        ' Rejects a call with no type selected before any database work or control-number
        ' assignment.
        If (Not F4806A) And (Not F4806B) And (Not F4806C) And (Not F4806D) Then
            MsgBox(GetTextLanguage("Please select at least one return to create file.", "Debe seleccionar al menos una forma para crear el archivo."), MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If

        'Validation Section.
        If Not ValidBasicInformation() Then Return False
        ' Company data is checked first, then each selected type in order. The first failing
        ' validator ends the call after showing its own report, so a user with errors in both A
        ' and B sees only the A report on this run. A type with no forms passes its validator and
        ' is stopped later, when its detail rows turn out to be empty.
        If F4806A AndAlso Not ValidF4806A() Then Return False
        If F4806B AndAlso Not ValidF4806B() Then Return False
        If F4806C AndAlso Not ValidF4806C() Then Return False
        If F4806D AndAlso Not ValidF4806D() Then Return False

        ' Control numbers are assigned for each selected type before the filing data is read
        ' below. There, each detail record parses its ControlNumber with Long.Parse. A False from
        ' any assignment aborts before any text is built or any form is marked filed.
        Dim ctrlNumber As New ControlNumbers(TaxReturn)

        If F4806A Then
            If Not ctrlNumber.AssignControlNumbers("2") Then Return False
        End If

        If F4806B Then
            If Not ctrlNumber.AssignControlNumbers("3") Then Return False
        End If

        If F4806C Then
            If Not ctrlNumber.AssignControlNumbers("5") Then Return False
        End If

        If F4806D Then
            If Not ctrlNumber.AssignControlNumbers("X") Then Return False
        End If

        ' dsData holds both the per-form detail rows (tblElectronicFiling, filled by the table
        ' adapter) and the per-type totals (tblSummary, filled by the query below).
        Dim dsData As New dsClientData
        Dim taEFFiling As New dsClientDataTableAdapters.tblElectronicFilingTableAdapter

        Dim sbSQL As String
        ' Sums Paid01-Paid11 and With01-With11 and counts the forms for the entity, grouped by the
        ' company fields and F4806XType. Each type present therefore yields a summary row carrying
        ' the company header and its totals. Load4805_Specification decides which of those sums
        ' count toward each type's record.
        sbSQL = "SELECT tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, " & _
        "tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, " & _
        "tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTaxYear, SUM(qryF4806X_ElectronicFiling.F4806Paid01) AS F4806Paid01, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806Paid02) AS F4806Paid02, SUM(qryF4806X_ElectronicFiling.F4806Paid03) AS F4806Paid03, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806Paid04) AS F4806Paid04, SUM(qryF4806X_ElectronicFiling.F4806Paid05) AS F4806Paid05, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806Paid06) AS F4806Paid06, SUM(qryF4806X_ElectronicFiling.F4806Paid07) AS F4806Paid07, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806Paid08) AS F4806Paid08, SUM(qryF4806X_ElectronicFiling.F4806Paid09) AS F4806Paid09, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806Paid10) AS F4806Paid10, SUM(qryF4806X_ElectronicFiling.F4806Paid11) AS F4806Paid11, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With01) AS F4806With01, SUM(qryF4806X_ElectronicFiling.F4806With02) AS F4806With02, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With03) AS F4806With03, SUM(qryF4806X_ElectronicFiling.F4806With04) AS F4806With04, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With05) AS F4806With05, SUM(qryF4806X_ElectronicFiling.F4806With06) AS F4806With06, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With07) AS F4806With07, SUM(qryF4806X_ElectronicFiling.F4806With08) AS F4806With08, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With09) AS F4806With09, SUM(qryF4806X_ElectronicFiling.F4806With10) AS F4806With10, " & _
        "SUM(qryF4806X_ElectronicFiling.F4806With11) AS F4806With11, COUNT(qryF4806X_ElectronicFiling.F4806XID) AS FormsCount, " & _
        "qryF4806X_ElectronicFiling.F4806XType, tblBasicInfo.CompanyTypeofBusiness " & _
        "FROM (qryF4806X_ElectronicFiling INNER JOIN tblBasicInfo ON qryF4806X_ElectronicFiling.EntityID = tblBasicInfo.EntityID) " & _
        "WHERE (qryF4806X_ElectronicFiling.EntityID = " & EntityID & ") " & _
        "GROUP BY tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, " & _
        "tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, " & _
        "tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTaxYear, qryF4806X_ElectronicFiling.F4806XType, " & _
        "tblBasicInfo.CompanyTypeofBusiness"


        'Nueva manera de obtener información de prueba
        Dim taSummary As New OleDb.OleDbDataAdapter(sbSQL, Connection)

        ' The range given here is replaced by the record count once the data is known. Each early
        ' return inside the Try closes the bar first.
        Dim Progress As New ProgressBar(GetTextLanguage("Electronic File Creation", "Creación de archivo electrónico."), 0, 100, 1)
        Try
            'I will obtain the data from the SP.
            taEFFiling.Connection = Connection
            ' Both fills must finish before the Select calls. Each type's rows are then pulled
            ' with a DataTable filter on F4806XType, so the code letter must match the stored
            ' value exactly. The codes are the ones GetSortSettings and InsertEFConfirmRecord map
            ' to 480.6A through 480.6D.
            taEFFiling.Fill(dsData.tblElectronicFiling)
            taSummary.Fill(dsData.tblSummary)
            Dim rows4806A() As dsClientData.tblElectronicFilingRow = dsData.tblElectronicFiling.Select("F4806XType='2'")
            Dim rowSummary4806A() As dsClientData.tblSummaryRow = dsData.tblSummary.Select("F4806XType='2'")
            Dim rows4806B() As dsClientData.tblElectronicFilingRow = dsData.tblElectronicFiling.Select("F4806XType='3'")
            Dim rowSummary4806B() As dsClientData.tblSummaryRow = dsData.tblSummary.Select("F4806XType='3'")
            Dim rows4806C() As dsClientData.tblElectronicFilingRow = dsData.tblElectronicFiling.Select("F4806XType='5'")
            Dim rowSummary4806C() As dsClientData.tblSummaryRow = dsData.tblSummary.Select("F4806XType='5'")
            Dim rows4806D() As dsClientData.tblElectronicFilingRow = dsData.tblElectronicFiling.Select("F4806XType='X'")
            Dim rowSummary4806D() As dsClientData.tblSummaryRow = dsData.tblSummary.Select("F4806XType='X'")

            Dim RecordCount As Long

            ' The progress maximum counts one step per detail row plus one per summary row, for
            ' selected types only. For example, 3 A forms and 2 B forms with one summary row each
            ' give 3+1+2+1 = 7 steps, the same number of IncreaseProgress calls made below.
            If F4806A Then RecordCount += rows4806A.Length + rowSummary4806A.Length
            If F4806B Then RecordCount += rows4806B.Length + rowSummary4806B.Length
            If F4806C Then RecordCount += rows4806C.Length + rowSummary4806C.Length
            If F4806D Then RecordCount += rows4806D.Length + rowSummary4806D.Length
            Progress.progressMax = RecordCount
            Progress.Show()
            Progress.progressDesc = GetTextLanguage("Compiling Information...", "Compilando información...")

            the4805String = New System.Text.StringBuilder("")
            If F4806A Then
                the4806AString = New System.Text.StringBuilder("")
                ' A selected type with no detail rows stops the whole run. No text is returned and
                ' nothing is marked filed, even if earlier types were already built. This is also
                ' where a type that its ValidF4806* function let through with no forms comes to an
                ' end.
                If rows4806A.Length = 0 Then
                    Progress.Close()
                    MsgBox(GetTextLanguage("There are no returns to file for the 480.6A!", "No existen formas 480.6A!"), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                    Return False
                End If

                ' Only the first summary row for the type is used. It is reached only after detail
                ' rows for the type were found.
                Load4805_Specification(rowSummary4806A(0))
                Progress.IncreaseProgress()

                ' Every summary and detail record is followed by AppendLine, so each output line,
                ' including the last one, ends with a line break.
                the4805String.AppendLine()
                For Each R As dsClientData.tblElectronicFilingRow In rows4806A
                    Load4806A_Specification(R)
                    Progress.IncreaseProgress()
                    the4806AString.AppendLine()
                Next
            End If

            ' Same sequence as the A branch: fresh builder, abort when there are no rows, one 4805
            ' summary, then one detail record per form. The B summary line therefore follows the A
            ' line in the 4805 text.
            If F4806B Then
                the4806BString = New System.Text.StringBuilder("")
                If rows4806B.Length = 0 Then
                    Progress.Close()
                    MsgBox(GetTextLanguage("There are no returns to file for the 480.6B!", "No existen formas 480.6B!"), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                    Return False
                End If

                Load4805_Specification(rowSummary4806B(0))
                Progress.IncreaseProgress()

                the4805String.AppendLine()
                For Each R As dsClientData.tblElectronicFilingRow In rows4806B
                    Load4806B_Specification(R)
                    Progress.IncreaseProgress()
                    the4806BString.AppendLine()
                Next
            End If

            ' C branch, same steps as A and B; its summary is appended after any A and B
            ' summaries.
            If F4806C Then
                the4806CString = New System.Text.StringBuilder("")
                If rows4806C.Length = 0 Then
                    Progress.Close()
                    MsgBox(GetTextLanguage("There are no returns to file for the 480.6C!", "No existen formas 480.6C!"), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                    Return False
                End If

                Load4805_Specification(rowSummary4806C(0))
                Progress.IncreaseProgress()

                the4805String.AppendLine()
                For Each R As dsClientData.tblElectronicFilingRow In rows4806C
                    Load4806C_Specification(R)
                    Progress.IncreaseProgress()
                    the4806CString.AppendLine()
                Next
            End If

            ' D branch, same steps as the others; its summary is the last line of the 4805 text.
            If F4806D Then
                the4806DString = New System.Text.StringBuilder("")
                If rows4806D.Length = 0 Then
                    Progress.Close()
                    MsgBox(GetTextLanguage("There are no returns to file for the 480.6D!", "No existen formas 480.6D!"), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
                    Return False
                End If

                Load4805_Specification(rowSummary4806D(0))
                Progress.IncreaseProgress()

                the4805String.AppendLine()
                For Each R As dsClientData.tblElectronicFilingRow In rows4806D
                    Load4806D_Specification(R)
                    Progress.IncreaseProgress()
                    the4806DString.AppendLine()
                Next
            End If

            ' The ByRef outputs are assigned only after every selected type was built without
            ' error. F4805txt always receives the combined summaries; the detail strings are
            ' assigned only for selected types.
            F4805txt = the4805String.ToString
            If F4806A Then F4806Atxt = the4806AString.ToString
            If F4806B Then F4806Btxt = the4806BString.ToString
            If F4806C Then F4806Ctxt = the4806CString.ToString
            If F4806D Then F4806Dtxt = the4806DString.ToString

        Catch ex As Exception
            ' Any exception while reading or formatting lands here, for example a ControlNumber
            ' that Long.Parse rejects. The bar is closed, the error goes through ErrorHandler, and
            ' the call returns False before any form is marked filed.
            Progress.Close()
            ErrorHandler(ex)
            Return False
        End Try
        Progress.Close()

        'The process was successful!
        Dim TAF4806X As New dsClientDataTableAdapters.tblF4806XTableAdapter()
        ' The status updates run only after the text was fully built, so a failure above leaves
        ' every form unmarked.
        TAF4806X.Connection = Connection
        'We need to update the EFiled status to True.

        Try
            If F4806A Then
                ' For each selected type, UpdateEfiledtoTrueState runs for the entity and type.
                ' UpdateEFiledCorrToTrueState follows and receives no EntityID; CreateDisk does
                ' not call it. The log row is inserted last. A failure in any step returns False,
                ' leaving earlier types already marked and later ones untouched.
                TAF4806X.UpdateEfiledtoTrueState(DateTime.Now, EntityID, "2")
                TAF4806X.UpdateEFiledCorrToTrueState(DateTime.Now, "2")
                EFL_FormType = "2"

                ' The inner Try only separates log-insert failures from status-update failures.
                ' Both end in ErrorHandler and a False result.
                Try
                    InsertEFConfirmRecord(EFL_FormType)
                Catch ex As Exception
                    ErrorHandler(ex)
                    Return False
                End Try

            End If

            If F4806B Then
                ' B follows the A pattern: status, the status call without EntityID, the field set
                ' to "3", then the log row.
                TAF4806X.UpdateEfiledtoTrueState(DateTime.Now, EntityID, "3")
                TAF4806X.UpdateEFiledCorrToTrueState(DateTime.Now, "3")
                EFL_FormType = "3"

                Try
                    InsertEFConfirmRecord(EFL_FormType)
                Catch ex As Exception
                    ErrorHandler(ex)
                    Return False
                End Try

            End If

            If F4806C Then
                TAF4806X.UpdateEfiledtoTrueState(DateTime.Now, EntityID, "5")
                TAF4806X.UpdateEFiledCorrToTrueState(DateTime.Now, "5")
                EFL_FormType = "5"

                Try
                    InsertEFConfirmRecord(EFL_FormType)
                Catch ex As Exception
                    ErrorHandler(ex)
                    Return False
                End Try

            End If

            If F4806D Then
                TAF4806X.UpdateEfiledtoTrueState(DateTime.Now, EntityID, "X")
                TAF4806X.UpdateEFiledCorrToTrueState(DateTime.Now, "X")
                EFL_FormType = "X"

                Try
                    InsertEFConfirmRecord(EFL_FormType)
                Catch ex As Exception
                    ErrorHandler(ex)
                    Return False
                End Try

            End If

        Catch ex As Exception
            ErrorHandler(ex)
            Return False
        End Try
        Progress.Close()

        ' True means the texts were handed back, the selected types were marked filed, and one log
        ' row was inserted per selected type.
        Return True

    End Function

    ''' <summary>
    ''' Both language versions are supplied at each call site, and ENGLanguage picks one.
    ''' CreateDisk's own messages do not go through here and are English only.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

    ''' <summary>
    ''' Interactive path. It refuses in demo mode, asks for confirmation, checks that a type is
    ''' selected, validates, asks for a folder and clears old output files there. It then assigns
    ''' control numbers, builds the records, writes the 4805 file and one file per selected type,
    ''' and finally marks the forms filed and logs them. It returns False whenever the user cancels
    ''' or any step fails.
    ''' </summary>
    Public Function CreateDisk(ByVal F4806A As Boolean, ByVal F4806B As Boolean, ByVal F4806C As Boolean, ByVal F4806D As Boolean) As Boolean

        Dim F4806AFile As String
        Dim F4806BFile As String
        Dim F4806CFile As String
        Dim F4806DFile As String
        Dim F4805File As String

        F4806AFile = "F4806AY" & CurrentTaxYear.Substring(2, 2) & ".txt"
        F4806BFile = "F4806BY" & CurrentTaxYear.Substring(2, 2) & ".txt"
        F4806CFile = "F4806CY" & CurrentTaxYear.Substring(2, 2) & ".txt"
        F4806DFile = "F4806DY" & CurrentTaxYear.Substring(2, 2) & ".txt"
        F4805File = "F4805Y" & CurrentTaxYear.Substring(2, 2) & ".txt"

        ' The demo and confirmation checks come before the selection check, so a demo user is
        ' refused even when nothing is selected.
        If MyIsDemo Then
            MsgBox("This feature is not available in DEMO version.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If

        If MsgBox("Are you sure you want to create the Electronic Filing?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.No Then
            Return False
        End If

        If (Not F4806A) And (Not F4806B) And (Not F4806C) And (Not F4806D) Then
            MsgBox("Please select at least one return to create file.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If

        'Validation Section.
        If Not ValidBasicInformation() Then Return False
        If F4806A AndAlso Not ValidF4806A() Then Return False
        If F4806B AndAlso Not ValidF4806B() Then Return False
        If F4806C AndAlso Not ValidF4806C() Then Return False
        If F4806D AndAlso Not ValidF4806D() Then Return False

        Dim SaveLocation As New Windows.Forms.FolderBrowserDialog
        Dim openPath As String
        Dim clsCrtlNumber As ControlNumbers

        ' Cancel ends the call before any control number is assigned or any file is touched.
        If SaveLocation.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Return False
        Else
            'Lets verify if the files exist already.
            openPath = SaveLocation.SelectedPath

            'Validate here if the files exist in the destination folder.
            If File.Exists(Path.Combine(openPath, F4806AFile)) _
            Or File.Exists(Path.Combine(openPath, F4806BFile)) _
            Or File.Exists(Path.Combine(openPath, F4806CFile)) _
            Or File.Exists(Path.Combine(openPath, F4806DFile)) _
            Or File.Exists(Path.Combine(openPath, F4805File)) Then

                ' Any one of the five target names existing in the folder triggers this prompt. On
                ' Yes, all five names are deleted, including those of unselected types. Each
                ' deletion has its own empty Try, so a missing or locked file does not stop the
                ' others. On No, the call ends with the folder unchanged.
                If MsgBox(String.Format("Informatives Returns has detected files on {0}. If you proceed all files on {0} will be DELETED. Do you want to continue?", Path.GetDirectoryName(openPath)), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                    Try
                        File.Delete(Path.Combine(openPath, F4806AFile))
                    Catch
                    End Try
                    Try
                        File.Delete(Path.Combine(openPath, F4806BFile))
                    Catch
                    End Try
                    Try
                        File.Delete(Path.Combine(openPath, F4806CFile))
                    Catch
                    End Try
                    Try
                        File.Delete(Path.Combine(openPath, F4806DFile))
                    Catch
                    End Try
                    Try
                        File.Delete(Path.Combine(openPath, F4805File))
                    Catch
                    End Try
                Else
                    Return False
                End If
            End If

            ' Control numbers are assigned only after the folder is chosen and old files are
            ' cleared. A failed assignment returns without writing anything, but deletions already
            ' made stand.
            clsCrtlNumber = New ControlNumbers(TaxReturn)

            If F4806A Then
                If Not clsCrtlNumber.AssignControlNumbers("2") Then Return False
            End If

            If F4806B Then
                If Not clsCrtlNumber.AssignControlNumbers("3") Then Return False
            End If

            If F4806C Then
                If Not clsCrtlNumber.AssignControlNumbers("5") Then Return False
            End If

            If F4806D Then
                If Not clsCrtlNumber.AssignControlNumbers("X") Then Return False
            End If

            Dim dsData As New dsClientData
            Dim TAEFFiling As New dsClientDataTableAdapters.tblElectronicFilingTableAdapter
            Dim SQLString As String
            ' Same summary query as in CreateDiskIEL, filling the same tblSummary table. A column
            ' change has to be made in both places for Load4805_Specification to see it from
            ' either path.
            SQLString = "SELECT tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, " & _
            "tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, " & _
            "tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTaxYear, SUM(qryF4806X_ElectronicFiling.F4806Paid01) AS F4806Paid01, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806Paid02) AS F4806Paid02, SUM(qryF4806X_ElectronicFiling.F4806Paid03) AS F4806Paid03, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806Paid04) AS F4806Paid04, SUM(qryF4806X_ElectronicFiling.F4806Paid05) AS F4806Paid05, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806Paid06) AS F4806Paid06, SUM(qryF4806X_ElectronicFiling.F4806Paid07) AS F4806Paid07, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806Paid08) AS F4806Paid08, SUM(qryF4806X_ElectronicFiling.F4806Paid09) AS F4806Paid09, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806Paid10) AS F4806Paid10, SUM(qryF4806X_ElectronicFiling.F4806Paid11) AS F4806Paid11, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806With01) AS F4806With01, SUM(qryF4806X_ElectronicFiling.F4806With02) AS F4806With02, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806With03) AS F4806With03, SUM(qryF4806X_ElectronicFiling.F4806With04) AS F4806With04, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806With05) AS F4806With05, SUM(qryF4806X_ElectronicFiling.F4806With06) AS F4806With06, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806With07) AS F4806With07, SUM(qryF4806X_ElectronicFiling.F4806With08) AS F4806With08, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806With09) AS F4806With09, SUM(qryF4806X_ElectronicFiling.F4806With10) AS F4806With10, " & _
            "SUM(qryF4806X_ElectronicFiling.F4806With11) AS F4806With11, COUNT(qryF4806X_ElectronicFiling.F4806XID) AS FormsCount, " & _
            "qryF4806X_ElectronicFiling.F4806XType, tblBasicInfo.CompanyTypeofBusiness " & _
            "FROM (qryF4806X_ElectronicFiling INNER JOIN tblBasicInfo ON qryF4806X_ElectronicFiling.EntityID = tblBasicInfo.EntityID) " & _
            "WHERE (qryF4806X_ElectronicFiling.EntityID = " & EntityID & ") " & _
            "GROUP BY tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, " & _
            "tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, " & _
            "tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTaxYear, qryF4806X_ElectronicFiling.F4806XType, " & _
            "tblBasicInfo.CompanyTypeofBusiness"


            'Nueva manera de obtener información de prueba
            Dim taSummary As New OleDb.OleDbDataAdapter(SQLString, Connection)

            ' Captions and messages from here on are English only, unlike the CreateDiskIEL path.
            Dim Progress As New ProgressBar("Electronic File Creation", 0, 100, 1)
            Try
                'I will obtain the data from the SP.
                TAEFFiling.Connection = Connection
                TAEFFiling.Fill(dsData.tblElectronicFiling)
                taSummary.Fill(dsData.tblSummary)
                ' Rows are split by type code exactly as in CreateDiskIEL, and the progress
                ' maximum below is computed the same way.
                Dim rows4806A() As dsClientData.tblElectronicFilingRow = dsData.tblElectronicFiling.Select("F4806XType='2'")
                Dim rowSummary4806A() As dsClientData.tblSummaryRow = dsData.tblSummary.Select("F4806XType='2'")
                Dim rows4806B() As dsClientData.tblElectronicFilingRow = dsData.tblElectronicFiling.Select("F4806XType='3'")
                Dim rowSummary4806B() As dsClientData.tblSummaryRow = dsData.tblSummary.Select("F4806XType='3'")
                Dim rows4806C() As dsClientData.tblElectronicFilingRow = dsData.tblElectronicFiling.Select("F4806XType='5'")
                Dim rowSummary4806C() As dsClientData.tblSummaryRow = dsData.tblSummary.Select("F4806XType='5'")
                Dim rows4806D() As dsClientData.tblElectronicFilingRow = dsData.tblElectronicFiling.Select("F4806XType='X'")
                Dim rowSummary4806D() As dsClientData.tblSummaryRow = dsData.tblSummary.Select("F4806XType='X'")

                Dim RecordCount As Long


                If F4806A Then RecordCount += rows4806A.Length + rowSummary4806A.Length
                If F4806B Then RecordCount += rows4806B.Length + rowSummary4806B.Length
                If F4806C Then RecordCount += rows4806C.Length + rowSummary4806C.Length
                If F4806D Then RecordCount += rows4806D.Length + rowSummary4806D.Length


                Progress.progressMax = RecordCount
                Progress.Show()
                Progress.progressDesc = "Compiling Information..."


                ' Recreated so that a second CreateDisk call on the same instance starts with an
                ' empty summary text.
                the4805String = New System.Text.StringBuilder("")
                If F4806A Then
                    the4806AString = New System.Text.StringBuilder("")
                    ' A selected type without detail rows aborts here with a Critical message.
                    ' Files deleted earlier stay deleted and nothing new is written, because
                    ' writing starts only after every type is built.
                    If rows4806A.Length = 0 Then
                        Progress.Close()
                        MsgBox("There are no returns to file for the 480.6A!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                        Return False
                    End If

                    Load4805_Specification(rowSummary4806A(0))
                    Progress.IncreaseProgress()


                    the4805String.AppendLine()
                    For Each R As dsClientData.tblElectronicFilingRow In rows4806A
                        Load4806A_Specification(R)
                        Progress.IncreaseProgress()
                        the4806AString.AppendLine()
                    Next
                End If


                If F4806B Then
                    the4806BString = New System.Text.StringBuilder("")
                    If rows4806B.Length = 0 Then
                        Progress.Close()
                        MsgBox("There are no returns to file for the 480.6B!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                        Return False
                    End If

                    Load4805_Specification(rowSummary4806B(0))
                    Progress.IncreaseProgress()

                    the4805String.AppendLine()
                    For Each R As dsClientData.tblElectronicFilingRow In rows4806B
                        Load4806B_Specification(R)
                        Progress.IncreaseProgress()
                        the4806BString.AppendLine()
                    Next
                End If

                If F4806C Then
                    the4806CString = New System.Text.StringBuilder("")
                    If rows4806C.Length = 0 Then
                        Progress.Close()
                        MsgBox("There are no returns to file for the 480.6C!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                        Return False
                    End If

                    Load4805_Specification(rowSummary4806C(0))
                    Progress.IncreaseProgress()

                    the4805String.AppendLine()
                    For Each R As dsClientData.tblElectronicFilingRow In rows4806C
                        Load4806C_Specification(R)
                        Progress.IncreaseProgress()
                        the4806CString.AppendLine()
                    Next
                End If

                If F4806D Then
                    the4806DString = New System.Text.StringBuilder("")
                    If rows4806D.Length = 0 Then
                        Progress.Close()
                        MsgBox("There are no returns to file for the 480.6D!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                        Return False
                    End If

                    Load4805_Specification(rowSummary4806D(0))
                    Progress.IncreaseProgress()

                    the4805String.AppendLine()
                    For Each R As dsClientData.tblElectronicFilingRow In rows4806D
                        Load4806D_Specification(R)
                        Progress.IncreaseProgress()
                        the4806DString.AppendLine()
                    Next
                End If

                ' Files are written only after every selected type was built cleanly. The 4805
                ' summary is written first and on every run, then each selected detail file. Each
                ' StreamWriter is opened with append False, so it replaces any existing content.
                Progress.progressDesc = "Saving to..." & openPath
                Dim sWriter As System.IO.StreamWriter

                'Write the 4805 Summary.
                sWriter = New IO.StreamWriter(Path.Combine(openPath, F4805File), False)
                sWriter.Write(the4805String.ToString)
                sWriter.Close()
                'Write the 4806.
                If F4806A Then
                    sWriter = New IO.StreamWriter(Path.Combine(openPath, F4806AFile), False)
                    sWriter.Write(the4806AString.ToString)
                    sWriter.Close()
                End If

                If F4806B Then
                    sWriter = New IO.StreamWriter(Path.Combine(openPath, F4806BFile), False)
                    sWriter.Write(the4806BString.ToString)
                    sWriter.Close()
                End If

                If F4806C Then
                    sWriter = New IO.StreamWriter(Path.Combine(openPath, F4806CFile), False)
                    sWriter.Write(the4806CString.ToString)
                    sWriter.Close()
                End If
                If F4806D Then
                    sWriter = New IO.StreamWriter(Path.Combine(openPath, F4806DFile), False)
                    sWriter.Write(the4806DString.ToString)
                    sWriter.Close()
                End If
            Catch ex As Exception
                ' An error while writing can leave some files already written. The run still
                ' returns False here, before any form is marked filed.
                Progress.Close()
                ErrorHandler(ex)
                Return False
            End Try
            Progress.Close()

            'The process was successful!
            Dim TAF4806X As New dsClientDataTableAdapters.tblF4806XTableAdapter()
            TAF4806X.Connection = Connection
            'We need to update the EFiled status to True.

            Try
                ' Only UpdateEfiledtoTrueState runs for each type here, followed by the log
                ' insert. A failure returns False after the files were written and earlier types
                ' were marked.
                If F4806A Then
                    TAF4806X.UpdateEfiledtoTrueState(DateTime.Now, EntityID, "2")
                    EFL_FormType = "2"

                    Try
                        InsertEFConfirmRecord(EFL_FormType)
                    Catch ex As Exception
                        ErrorHandler(ex)
                        Return False
                    End Try

                End If

                If F4806B Then
                    TAF4806X.UpdateEfiledtoTrueState(DateTime.Now, EntityID, "3")
                    EFL_FormType = "3"

                    Try
                        InsertEFConfirmRecord(EFL_FormType)
                    Catch ex As Exception
                        ErrorHandler(ex)
                        Return False
                    End Try

                End If

                If F4806C Then
                    TAF4806X.UpdateEfiledtoTrueState(DateTime.Now, EntityID, "5")
                    EFL_FormType = "5"

                    Try
                        InsertEFConfirmRecord(EFL_FormType)
                    Catch ex As Exception
                        ErrorHandler(ex)
                        Return False
                    End Try

                End If

                If F4806D Then
                    TAF4806X.UpdateEfiledtoTrueState(DateTime.Now, EntityID, "X")
                    EFL_FormType = "X"

                    Try
                        InsertEFConfirmRecord(EFL_FormType)
                    Catch ex As Exception
                        ErrorHandler(ex)
                        Return False
                    End Try

                End If

            Catch ex As Exception
                ErrorHandler(ex)
                Return False
            End Try
            ' Both messages appear only after every status update and log insert succeeded.
            MsgBox("Electronic file creation was successful.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            MsgBox("Remember to Upload your files to the ""Colecturia Virtual"" site.  Do not send any disk or CD to Hacienda.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            Return True
        End If
    End Function
    ''' <summary>
    ''' Returns month, day and four-digit year with no separators; under a month-first culture,
    ''' "3/7/2011" gives "03072011". An empty string gives eight zeros. A non-empty value that
    ''' DateTime.Parse cannot read throws. The value is parsed once for each part.
    ''' </summary>
    Private Function FormatDate(ByVal value As String) As String
        If value.Length = 0 Then Return "00000000" Else Return DateTime.Parse(value).Month.ToString.PadLeft(2, "0") & DateTime.Parse(value).Day.ToString.PadLeft(2, "0") & DateTime.Parse(value).Year.ToString
    End Function
    ''' <summary>
    ''' Maps the type code to the table label used in tblSortSettings, reads that type's rows in
    ''' SortOrder, and joins their FieldName values with ", ". For example, rows Name then PayeeZip
    ''' give "Name, PayeeZip". With no rows, "SocialSecurityNo" is returned. An unknown code leaves
    ''' the label empty, so only rows whose TableName is empty would match. No return type is
    ''' declared, so callers receive Object.
    ''' </summary>
    Private Function GetSortSettings(ByVal FormType As String)
        Dim TAsortSettings As OleDbDataAdapter
        Dim dsSortSettings As dsClientData
        Dim RowSortSettings As dsClientData.tblSortSettingsRow
        Dim tableName As String = ""
        Select Case FormType
            Case "2"
                tableName = "480.6A"
            Case "3"
                tableName = "480.6B"
            Case "5"
                tableName = "480.6C"
            Case "X"
                tableName = "480.6D"
        End Select

        dsSortSettings = New dsClientData
        ' The label is placed into the SQL text; it can only be one of the four fixed labels or an
        ' empty string.
        TAsortSettings = New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & tableName & "' ORDER BY SortOrder", Connection)

        Dim RSFields As String = ""
        TAsortSettings.Fill(dsSortSettings.tblSortSettings)
        If dsSortSettings.tblSortSettings.Rows.Count > 0 Then
            For Each RowSortSettings In dsSortSettings.tblSortSettings.Rows
                RSFields &= RowSortSettings.FieldName & ", "
            Next
            ' Length - 2 removes the final ", ". This branch is reached only when at least one
            ' name was added.
            RSFields = RSFields.Substring(0, RSFields.Length - 2)
        Else
            RSFields = "SocialSecurityNo"
        End If

        Return RSFields

    End Function

#Region " Validation Functions "
    ''' <summary>
    ''' Loads the entity's basic-info row and adds one error row for each failed field check, tagged
    ''' by a short label in SocialSecurityNo and by CompanyInformationFlag. It returns True when
    ''' nothing failed. Otherwise it warns, shows the error report modally and returns False. The
    ''' row at index 0 must exist; an entity with no basic-info row throws at that index.
    ''' </summary>
    Public Function ValidBasicInformation() As Boolean
        Dim TAbasicInfo As dsClientDataTableAdapters.tblBasicInfoTableAdapter
        Dim basicFunctions As VALRENO.Utilities.Functions
        Dim dsData As dsClientData
        Dim processCounter As Long

        Dim dr As dsClientData.tblBasicInfoRow
        Dim rowError As dsImport.tblImportErrorRow
        Dim dataGrid As dsImport.tblImportErrorDataTable

        ' The bar is created before the data is loaded but shown only after the fill below.
        Dim Progress As New ProgressBar("Validating Company Basic Information", 0, 100, 1)

        dsData = New dsClientData
        basicFunctions = New VALRENO.Utilities.Functions
        TAbasicInfo = New dsClientDataTableAdapters.tblBasicInfoTableAdapter()
        dataGrid = New dsImport.tblImportErrorDataTable()

        TAbasicInfo.Connection = Connection
        TAbasicInfo.Fill(dsData.tblBasicInfo, EntityID)

        ' Ten steps match the calls below for non-IEL hosts: 1 at the start, 2 for postal fields,
        ' 4 inside the non-IEL block and 3 at the end. IEL hosts skip those four, so their bar
        ' stops at 6 of 10 before it closes.
        Progress.progressMax = 10
        Progress.InitializeProgress()
        Progress.Show()
        Progress.IncreaseProgress()

        'To validate today the Electronic File Creation.
        rowError = dataGrid.NewtblImportErrorRow
        rowError.LineNumber = 0
        rowError.SocialSecurityNo = "BasicInfo"

        processCounter = 0

        dr = dsData.tblBasicInfo.Rows(0)

        'Acá se validan la información primaria de la compannia.
        If dr.CompanyName.Length < 1 Then
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = 0
            rowError.CompanyInformationFlag = True
            rowError.SocialSecurityNo = "Name"
            dataGrid.Rows.Add(rowError)
            processCounter += 1
        End If
        If dr.CompanyIDNumber.Length < 1 Then
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = 0
            rowError.CompanyInformationFlag = True
            rowError.SocialSecurityNo = "Company SS"
            dataGrid.Rows.Add(rowError)
            processCounter += 1
        End If

        Progress.IncreaseProgress()
        If dr.CompanyPostalAddress1.Length < 1 Then
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = 0
            rowError.CompanyInformationFlag = True
            rowError.SocialSecurityNo = "Postal 1"
            dataGrid.Rows.Add(rowError)
            processCounter += 1
        End If
        If dr.CompanyPostalCity.Length < 1 Then
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = 0
            rowError.CompanyInformationFlag = True
            rowError.SocialSecurityNo = "Postal City"
            dataGrid.Rows.Add(rowError)
            processCounter += 1
        End If

        Progress.IncreaseProgress()
        ' State needs at least two characters and zip at least five, so a nine-digit zip passes
        ' and longer values are not rejected here.
        If dr.CompanyPostalState.Length < 2 Then
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = 0
            rowError.CompanyInformationFlag = True
            rowError.SocialSecurityNo = "Postal State"
            dataGrid.Rows.Add(rowError)
            processCounter += 1
        End If
        If dr.CompanyPostalZip.Length < 5 Then
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = 0
            rowError.CompanyInformationFlag = True
            rowError.SocialSecurityNo = "Postal Zip"
            dataGrid.Rows.Add(rowError)
            processCounter += 1
        End If

        'The IEL Company does not require this information.
        If modUtilities.MyHostType <> modUtilities.ReturnType.IEL Then
            ' IEL hosts skip the physical address, company phone and industrial code checks,
            ' together with the progress steps inside this block.
            Progress.IncreaseProgress()

            If dr.CompanyPhysicalAddress1.Length < 1 Then
                rowError = dataGrid.NewtblImportErrorRow
                rowError.LineNumber = 0
                rowError.CompanyInformationFlag = True
                rowError.SocialSecurityNo = "Physic 1"
                dataGrid.Rows.Add(rowError)
                processCounter += 1
            End If
            If dr.CompanyPhysicalCity.Length < 1 Then
                rowError = dataGrid.NewtblImportErrorRow
                rowError.LineNumber = 0
                rowError.CompanyInformationFlag = True
                rowError.SocialSecurityNo = "Physic City"
                dataGrid.Rows.Add(rowError)
                processCounter += 1
            End If

            Progress.IncreaseProgress()
            If dr.CompanyPhysicalState.Length < 2 Then
                rowError = dataGrid.NewtblImportErrorRow
                rowError.LineNumber = 0
                rowError.CompanyInformationFlag = True
                rowError.SocialSecurityNo = "Physic State"
                dataGrid.Rows.Add(rowError)
                processCounter += 1
            End If

            Progress.IncreaseProgress()
            If dr.CompanyPhysicalZip.Length < 5 Then
                rowError = dataGrid.NewtblImportErrorRow
                rowError.LineNumber = 0
                rowError.CompanyInformationFlag = True
                rowError.SocialSecurityNo = "Physic Zip"
                dataGrid.Rows.Add(rowError)
                processCounter += 1
            End If
            ' Phone checks count characters, not digits, so any value of ten or more characters
            ' passes, punctuation included.
            If dr.CompanyPhone.Length < 10 Then
                rowError = dataGrid.NewtblImportErrorRow
                rowError.LineNumber = 0
                rowError.CompanyInformationFlag = True
                rowError.SocialSecurityNo = "Comp Phone"
                dataGrid.Rows.Add(rowError)
                processCounter += 1
            End If

            Progress.IncreaseProgress()
            If dr.CompanyIndustrialCode.Length < 1 Then
                rowError = dataGrid.NewtblImportErrorRow
                rowError.LineNumber = 0
                rowError.CompanyInformationFlag = True
                rowError.SocialSecurityNo = "Indust Code"
                dataGrid.Rows.Add(rowError)
                processCounter += 1
            End If

        End If

        Progress.IncreaseProgress()
        ' Zero is the only business type rejected here. Load4805_Specification maps any value
        ' outside 1-6 to "O".
        If dr.CompanyTypeofBusiness = 0 Then
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = 0
            rowError.CompanyInformationFlag = True
            rowError.SocialSecurityNo = "Type of Buss"
            dataGrid.Rows.Add(rowError)
            processCounter += 1
        End If

        Progress.IncreaseProgress()
        If dr.ContactPerson.Length < 1 Then
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = 0
            rowError.CompanyInformationFlag = True
            rowError.SocialSecurityNo = "Contact Name"
            dataGrid.Rows.Add(rowError)
            processCounter += 1
        End If

        Progress.IncreaseProgress()
        If dr.ContactPhone.Length < 10 Then
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = 0
            rowError.CompanyInformationFlag = True
            rowError.SocialSecurityNo = "Contact Phone"
            dataGrid.Rows.Add(rowError)
            processCounter += 1
        End If

        Progress.Close()

        ' No error rows means success; the warning, report and False follow only otherwise.
        If dataGrid.Rows.Count = 0 Then Return True

        MsgBox(GetTextLanguage("Errors were found on your Comany Information. Please print the following error report and verify your information.", "Se encontraron errores en la información de la compañia. Refiérase al siguiente reporte."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        Dim ReportPrint As New rptImportError
        ' The name comes from the row already loaded. The form validators look it up again through
        ' GetCompanyName.
        Dim companyName As String = dr.CompanyName
        If companyName Is Nothing Then companyName = ""
        ' CopyToDataTable gives the report a new table holding the error rows. Parameter 0 is the
        ' company name. Parameter 1 is the section label: "Basic Information" here, "A" to "D" in
        ' the form validators.
        ReportPrint.SetDataSource(dataGrid.CopyToDataTable)
        ReportPrint.SetParameterValue(0, companyName)
        ReportPrint.SetParameterValue(1, "Basic Information")
        Dim oprint As New ReportPreview(ReportPrint, "Import Errors")
        oprint.ShowDialog()

        'The Validations found error... return no.
        '*************************************************************************************************************
        Return False
    End Function
    ''' <summary>
    ''' Validates every type "2" form of the entity one by one. It builds one error row per failing
    ''' form, with LineNumber as the form's 1-based position and its social security number for
    ''' reference. The checks cover duplicates, payee number, name and address, the amended date,
    ''' paid amounts and a bank-account rule. It returns True when there are no errors or no forms
    ''' at all; otherwise it shows the report and returns False.
    ''' </summary>
    Public Function ValidF4806A() As Boolean
        Dim dsData As dsClientData
        Dim basicFunctions As VALRENO.Utilities.Functions

        Dim processCounter As Long
        Dim rowError As dsImport.tblImportErrorRow
        Dim TAF4806XVAL As dsClientDataTableAdapters.tblF4806XValidationTableAdapter
        Dim AccountType As String
        Dim dataGrid As dsImport.tblImportErrorDataTable
        Dim Recordcounter As Long
        Dim F4806XTA As dsClientDataTableAdapters.tblF4806XTableAdapter
        Dim Progress As New ProgressBar("Validating F480.6A", 0, 100, 1)
        dsData = New dsClientData
        basicFunctions = New VALRENO.Utilities.Functions
        TAF4806XVAL = New dsClientDataTableAdapters.tblF4806XValidationTableAdapter()
        F4806XTA = New dsClientDataTableAdapters.tblF4806XTableAdapter()
        AccountType = "2"
        dataGrid = New dsImport.tblImportErrorDataTable()
        TAF4806XVAL.Connection = Connection
        F4806XTA.Connection = Connection

        TAF4806XVAL.FillAll(dsData.tblF4806XValidation, EntityID, AccountType)

        'Validate if the user has created her 480.6A.
        '*************************************************************************************************************
        Progress.progressMax = dsData.tblF4806XValidation.Rows.Count * 3 + 2

        ' The maximum is 3 per form plus 2: one step before the empty check, one after it, and
        ' three per form. For example, 4 forms give 14 steps.
        Progress.InitializeProgress()
        Progress.Show()
        Progress.IncreaseProgress()

        ' No forms counts as valid, after a warning. A caller that selected this type goes on
        ' until its build step finds no rows and stops there.
        If dsData.tblF4806XValidation.Rows.Count = 0 Then
            MsgBox(GetTextLanguage("You have not created any forms 480.6A.", "No tiene ninguna forma 480.6A creada."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
            Progress.Close()
            Return True
        End If
        Recordcounter = 0

        Progress.IncreaseProgress()
        For Each dr As dsClientData.tblF4806XValidationRow In dsData.tblF4806XValidation.Rows
            Recordcounter += 1
            Progress.IncreaseProgress()
            ' A fresh error row is prepared for every form but added to the table only if one of
            ' its checks fails.
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = Recordcounter
            rowError.SocialSecurityNo = dr.SocialSecurityNo

            processCounter = 0
            ' The payee and bank account IDs are looked up for each form and passed to
            ' CheckIfFormExists together with the form's ID and type. Any ID that comes back marks
            ' the form as a duplicate.
            Dim payeeID As Integer? = TAF4806XVAL.GetPayeeID(dr.F4806XID)
            Dim bankAccountID As Integer? = TAF4806XVAL.GetBankAccID(dr.F4806XID)
            Dim ID As Integer? = F4806XTA.CheckIfFormExists(AccountType, payeeID, bankAccountID, dr.F4806XID)
            If ID.HasValue Then
                rowError.DuplicateFlag = True
                processCounter += 1
            End If

            ' The length check and ValidSocialSecurity set the same flag, so one bad number can
            ' add two to processCounter. Only whether the counter is above zero matters.
            If dr.SocialSecurityNo.Length <> 9 Then
                rowError.SocialSecurityNoFlag = True
                processCounter += 1
            End If
            If Not ValidSocialSecurity(dr.SocialSecurityNo) Then
                processCounter += 1
                rowError.SocialSecurityNoFlag = True
            End If
            If dr.Name.Length < 2 Then
                rowError.NameFlag = True
                processCounter += 1
            End If

            If dr.PayeeAddress1.Length = 0 Then
                rowError.PayeeAddress1Flag = True
                processCounter += 1
            End If

            Progress.IncreaseProgress()
            If dr.PayeeAddress2.Length > 0 And dr.PayeeAddress1.Length = 0 Then
                rowError.PayeeAddress1Flag = True
                processCounter += 1
            End If

            If dr.PayeeCity.Length = 0 Then
                rowError.PayeeCityFlag = True
                processCounter += 1
            End If

            If dr.PayeeState.Length <> 2 Then
                rowError.PayeeStateFlag = True
                processCounter += 1
            End If

            ' Zip must be exactly 5 or 9 characters, so "12345-6789", at 10 characters, fails.
            If dr.PayeeZip.Length <> 5 And dr.PayeeZip.Length <> 9 Then
                rowError.PayeeZipCodeFlag = True
                processCounter += 1
            End If

            Dim dtAMD As DateTime

            ' Amended forms need an AmendedDate that DateTime.TryParse accepts under the current
            ' culture. The parsed value is discarded; Load4806A_Specification parses the text
            ' again when writing.
            If dr.F4806XAmended Then
                If Not DateTime.TryParse(dr.AmendedDate, dtAMD) Then
                    rowError.AmendedDateFlag = True
                    processCounter += 1
                End If
            End If

            ' Paid amounts go through ValidAmountsPaid only for forms that are not amended. Paid01
            ' through Paid10 are passed, and a failure sets the flags for 01 to 09 together but
            ' adds one to the counter.
            If Not ValidAmountsPaid(dr.F4806Paid01, dr.F4806Paid02, dr.F4806Paid03, dr.F4806Paid04, dr.F4806Paid05, dr.F4806Paid06, dr.F4806Paid07, _
                                dr.F4806Paid08, dr.F4806Paid09, dr.F4806Paid10) And Not dr.F4806XAmended = True Then
                rowError.F4806Paid01Flag = True
                rowError.F4806Paid02Flag = True
                rowError.F4806Paid03Flag = True
                rowError.F4806Paid04Flag = True
                rowError.F4806Paid05Flag = True
                rowError.F4806Paid06Flag = True
                rowError.F4806Paid07Flag = True
                rowError.F4806Paid08Flag = True
                rowError.F4806Paid09Flag = True
                processCounter += 1
            End If

            Progress.IncreaseProgress()


            ' A form with a bank account number must have a non-zero Paid05 + Paid06. For example,
            ' an account with both at 0 is flagged on both columns, while Paid06 = 25 passes. A
            ' form without an account skips the rule.
            If dr.BankAcctNumber.Length > 0 And dr.F4806Paid05 + dr.F4806Paid06 = 0 Then
                rowError.F4806Paid05Flag = True
                rowError.F4806Paid06Flag = True
                processCounter += 1
            End If


            ' Only forms with at least one failed check become report rows, so LineNumber values
            ' in the report can skip, for example 1, 4, 7.
            If processCounter > 0 Then
                dataGrid.Rows.Add(rowError)
            End If
        Next

        Progress.Close()

        If dataGrid.Rows.Count = 0 Then Return True

        MsgBox(GetTextLanguage("Errors were found on your 480.6A. Please print the following error report and verify your information.", "Se encontraron errores en la forma 480.6A. Refierase al siguiente reporte."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        Dim ReportPrint As New rptImportError
        Dim taComp As New dsClientDataTableAdapters.tblBasicInfoTableAdapter()
        taComp.Connection = Connection
        ' The report header looks up the company name for the entity. A Nothing result becomes an
        ' empty string, so the report parameter is always set.
        Dim companyName As String = taComp.GetCompanyName(EntityID)
        If companyName Is Nothing Then companyName = ""
        ReportPrint.SetDataSource(dataGrid.CopyToDataTable)
        ReportPrint.SetParameterValue(0, companyName)
        ReportPrint.SetParameterValue(1, "A")
        Dim oprint As New ReportPreview(ReportPrint, "Import Errors")
        oprint.ShowDialog()

        'The Validations found error... return no.
        '*************************************************************************************************************
        Return False
    End Function
    ''' <summary>
    ''' Same form-by-form pattern as ValidF4806A, for type "3". It has no bank-account rule but adds
    ''' WithheldMissing checks on pairs 03 to 09, each flagging only its own withheld column. The
    ''' progress bar is created only after the empty check, so a type with no forms shows no bar.
    ''' </summary>
    Public Function ValidF4806B() As Boolean
        Dim dsData As New dsClientData
        Dim basicFunctions As New VALRENO.Utilities.Functions
        Dim processCounter As Long
        Dim rowError As dsImport.tblImportErrorRow
        Dim TAF4806XVAL As New dsClientDataTableAdapters.tblF4806XValidationTableAdapter
        Dim AccountType As String
        Dim dataGrid As dsImport.tblImportErrorDataTable
        Dim Recordcounter As Long
        Dim F4806XTA As New dsClientDataTableAdapters.tblF4806XTableAdapter
        AccountType = "3"
        dataGrid = New dsImport.tblImportErrorDataTable()
        TAF4806XVAL.Connection = Connection
        F4806XTA.Connection = Connection

        TAF4806XVAL.FillAll(dsData.tblF4806XValidation, EntityID, AccountType)

        'Validate if the user has created her 480.6B.
        '*************************************************************************************************************
        If dsData.tblF4806XValidation.Rows.Count = 0 Then
            MsgBox(GetTextLanguage("You have not created any forms 480.6B.", "No tiene ninguna 480.6B creada."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
            Return True
        End If
        Recordcounter = 0

        Dim Progress As New ProgressBar("Validating form 480.6B", 0, 100, 1)
        Progress.progressMax = dsData.tblF4806XValidation.Rows.Count * 3 + 2

        Progress.InitializeProgress()
        Progress.Show()
        Progress.IncreaseProgress()

        For Each dr As dsClientData.tblF4806XValidationRow In dsData.tblF4806XValidation.Rows
            Recordcounter += 1
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = Recordcounter
            rowError.SocialSecurityNo = dr.SocialSecurityNo

            processCounter = 0
            Dim payeeID As Integer? = TAF4806XVAL.GetPayeeID(dr.F4806XID)
            Dim bankAccountID As Integer? = TAF4806XVAL.GetBankAccID(dr.F4806XID)
            ' Duplicate detection works as in ValidF4806A: a value returned for this type, payee
            ' and bank account marks the row.
            Dim ID As Integer? = F4806XTA.CheckIfFormExists(AccountType, payeeID, bankAccountID, dr.F4806XID)
            If ID.HasValue Then
                rowError.DuplicateFlag = True
                processCounter += 1
            End If

            Progress.IncreaseProgress()

            If dr.SocialSecurityNo.Length <> 9 Then
                rowError.SocialSecurityNoFlag = True
                processCounter += 1
            End If
            If Not ValidSocialSecurity(dr.SocialSecurityNo) Then
                processCounter += 1
                rowError.SocialSecurityNoFlag = True
            End If
            If dr.Name.Length < 2 Then
                rowError.NameFlag = True
                processCounter += 1
            End If

            If dr.PayeeAddress1.Length = 0 Then
                rowError.PayeeAddress1Flag = True
                processCounter += 1
            End If

            If dr.PayeeAddress2.Length > 0 And dr.PayeeAddress1.Length = 0 Then
                rowError.PayeeAddress1Flag = True
                processCounter += 1
            End If

            If dr.PayeeCity.Length = 0 Then
                rowError.PayeeCityFlag = True
                processCounter += 1
            End If

            If dr.PayeeState.Length <> 2 Then
                rowError.PayeeStateFlag = True
                processCounter += 1
            End If

            Progress.IncreaseProgress()

            If dr.PayeeZip.Length <> 5 And dr.PayeeZip.Length <> 9 Then
                rowError.PayeeZipCodeFlag = True
                processCounter += 1
            End If
            Dim dtAMD As DateTime
            If dr.F4806XAmended Then
                If Not DateTime.TryParse(dr.AmendedDate, dtAMD) Then
                    rowError.AmendedDateFlag = True
                    processCounter += 1
                End If
            End If
            ' Amended forms skip the paid-amount rule, as for 480.6A. The flags set still run only
            ' from 01 to 09.
            If Not ValidAmountsPaid(dr.F4806Paid01, dr.F4806Paid02, dr.F4806Paid03, dr.F4806Paid04, dr.F4806Paid05, dr.F4806Paid06, dr.F4806Paid07, _
                        dr.F4806Paid08, dr.F4806Paid09, dr.F4806Paid10) And Not dr.F4806XAmended = True Then
                rowError.F4806Paid01Flag = True
                rowError.F4806Paid02Flag = True
                rowError.F4806Paid03Flag = True
                rowError.F4806Paid04Flag = True
                rowError.F4806Paid05Flag = True
                rowError.F4806Paid06Flag = True
                rowError.F4806Paid07Flag = True
                rowError.F4806Paid08Flag = True
                rowError.F4806Paid09Flag = True
                processCounter += 1
            End If

            ' Each WithheldMissing call pairs a paid column with the withheld column of the same
            ' number. Columns 01, 02 and 10 get no such check for this type.
            If WithheldMissing(dr.F4806Paid03, dr.F4806With03) Then
                rowError.F4806With03Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid04, dr.F4806With04) Then
                rowError.F4806With04Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid05, dr.F4806With05) Then
                rowError.F4806With05Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid06, dr.F4806With06) Then
                rowError.F4806With06Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid07, dr.F4806With07) Then
                rowError.F4806With07Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid08, dr.F4806With08) Then
                rowError.F4806With08Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid09, dr.F4806With09) Then
                rowError.F4806With09Flag = True
                processCounter += 1
            End If

            Progress.IncreaseProgress()

            If processCounter > 0 Then
                dataGrid.Rows.Add(rowError)
            End If
        Next

        Progress.Close()

        If dataGrid.Rows.Count = 0 Then Return True

        MsgBox(GetTextLanguage("Errors were found on your 480.6B. Please print the following error report and verify your information.", "Se encontraron errores en la forma 480.6B. Refiérase al siguiente reporte."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        Dim ReportPrint As New rptImportError
        Dim taComp As New dsClientDataTableAdapters.tblBasicInfoTableAdapter()
        taComp.Connection = Connection
        Dim companyName As String = taComp.GetCompanyName(EntityID)
        If companyName Is Nothing Then companyName = ""
        ReportPrint.SetDataSource(dataGrid.CopyToDataTable)
        ReportPrint.SetParameterValue(0, companyName)
        ReportPrint.SetParameterValue(1, "B")
        Dim oprint As New ReportPreview(ReportPrint, "Import Errors")
        oprint.ShowDialog()

        'The Validations found error... return no.
        '*************************************************************************************************************
        Return False

    End Function
    ''' <summary>
    ''' Type "5" variant with looser identity rules: the social security number and the zip only
    ''' have to be non-empty, beyond ValidSocialSecurity. Load4806C_Specification writes zeros in
    ''' place of a number that is not nine numeric characters and moves the text to a later field.
    ''' Paid and withheld columns 01 to 11 both go through ValidAmountsPaid for forms not amended,
    ''' and WithheldMissing covers pairs 01 to 10.
    ''' </summary>
    Public Function ValidF4806C() As Boolean
        Dim dsData As New dsClientData
        Dim basicFunctions As New VALRENO.Utilities.Functions

        Dim processCounter As Long
        Dim rowError As dsImport.tblImportErrorRow
        Dim TAF4806XVAL As New dsClientDataTableAdapters.tblF4806XValidationTableAdapter
        Dim AccountType As String
        Dim dataGrid As dsImport.tblImportErrorDataTable
        Dim Recordcounter As Long
        Dim F4806XTA As New dsClientDataTableAdapters.tblF4806XTableAdapter
        AccountType = "5"
        dataGrid = New dsImport.tblImportErrorDataTable()
        TAF4806XVAL.Connection = Connection
        F4806XTA.Connection = Connection

        TAF4806XVAL.FillAll(dsData.tblF4806XValidation, EntityID, AccountType)

        'Validate if the user has created her 480.6C.
        '*************************************************************************************************************

        If dsData.tblF4806XValidation.Rows.Count = 0 Then
            MsgBox(GetTextLanguage("You have not created any forms 480.6C.", "No tiene ninguna forma 480.6C creada."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
            Return True
        End If
        Recordcounter = 0
        Dim Progress As New ProgressBar("Validating form 480.6C", 0, 100, 1)
        Progress.progressMax = dsData.tblF4806XValidation.Rows.Count * 3 + 2

        Progress.InitializeProgress()
        Progress.Show()
        Progress.IncreaseProgress()

        For Each dr As dsClientData.tblF4806XValidationRow In dsData.tblF4806XValidation.Rows
            Recordcounter += 1
            Progress.IncreaseProgress()
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = Recordcounter
            rowError.SocialSecurityNo = dr.SocialSecurityNo

            processCounter = 0
            Dim payeeID As Integer? = TAF4806XVAL.GetPayeeID(dr.F4806XID)
            Dim bankAccountID As Integer? = TAF4806XVAL.GetBankAccID(dr.F4806XID)
            Dim ID As Integer? = F4806XTA.CheckIfFormExists(AccountType, payeeID, bankAccountID, dr.F4806XID)
            If ID.HasValue Then
                rowError.DuplicateFlag = True
                processCounter += 1
            End If

            ' Only an empty number is rejected by length here; whether other values pass depends
            ' on ValidSocialSecurity.
            If dr.SocialSecurityNo.Length = 0 Then
                rowError.SocialSecurityNoFlag = True
                processCounter += 1
            End If
            If Not ValidSocialSecurity(dr.SocialSecurityNo) Then
                processCounter += 1
                rowError.SocialSecurityNoFlag = True
            End If
            If dr.Name.Length < 2 Then
                rowError.NameFlag = True
                processCounter += 1
            End If

            If dr.PayeeAddress1.Length = 0 Then
                rowError.PayeeAddress1Flag = True
                processCounter += 1
            End If

            If dr.PayeeAddress2.Length > 0 And dr.PayeeAddress1.Length = 0 Then
                rowError.PayeeAddress1Flag = True
                processCounter += 1
            End If

            If dr.PayeeCity.Length = 0 Then
                rowError.PayeeCityFlag = True
                processCounter += 1
            End If

            If dr.PayeeState.Length <> 2 Then
                rowError.PayeeStateFlag = True
                processCounter += 1
            End If

            ' Any non-empty zip passes here, unlike the 5-or-9 rule applied to A, B and D.
            If dr.PayeeZip.Length = 0 Then
                rowError.PayeeZipCodeFlag = True
                processCounter += 1
            End If
            Dim dtAMD As DateTime
            If dr.F4806XAmended Then
                If Not DateTime.TryParse(dr.AmendedDate, dtAMD) Then
                    rowError.AmendedDateFlag = True
                    processCounter += 1
                End If
            End If
            Progress.IncreaseProgress()

            ' Column 11 is passed to ValidAmountsPaid in both the paid and the withheld call, but
            ' the flags set run only to 10.
            If Not ValidAmountsPaid(dr.F4806Paid01, dr.F4806Paid02, dr.F4806Paid03, dr.F4806Paid04, dr.F4806Paid05, dr.F4806Paid06, dr.F4806Paid07, _
                        dr.F4806Paid08, dr.F4806Paid09, dr.F4806Paid10, dr.F4806Paid11) And Not dr.F4806XAmended = True Then
                rowError.F4806Paid01Flag = True
                rowError.F4806Paid02Flag = True
                rowError.F4806Paid03Flag = True
                rowError.F4806Paid04Flag = True
                rowError.F4806Paid05Flag = True
                rowError.F4806Paid06Flag = True
                rowError.F4806Paid07Flag = True
                rowError.F4806Paid08Flag = True
                rowError.F4806Paid09Flag = True
                rowError.F4806Paid10Flag = True
                processCounter += 1
            End If
            If Not ValidAmountsPaid(dr.F4806With01, dr.F4806With02, dr.F4806With03, dr.F4806With04, dr.F4806With05, dr.F4806With06, dr.F4806With07, _
                    dr.F4806With08, dr.F4806With09, dr.F4806With10, dr.F4806With11) And Not dr.F4806XAmended = True Then
                rowError.F4806With01Flag = True
                rowError.F4806With02Flag = True
                rowError.F4806With03Flag = True
                rowError.F4806With04Flag = True
                rowError.F4806With05Flag = True
                rowError.F4806With06Flag = True
                rowError.F4806With07Flag = True
                rowError.F4806With08Flag = True
                rowError.F4806With09Flag = True
                rowError.F4806With10Flag = True
                processCounter += 1
            End If

            ' Withheld checks cover pairs 01 to 10, each flagging only its own withheld column.
            ' Pair 11 is covered only by the ValidAmountsPaid calls above.
            If WithheldMissing(dr.F4806Paid01, dr.F4806With01) Then
                rowError.F4806With01Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid02, dr.F4806With02) Then
                rowError.F4806With02Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid03, dr.F4806With03) Then
                rowError.F4806With03Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid04, dr.F4806With04) Then
                rowError.F4806With04Flag = True
                processCounter += 1
            End If

            Progress.IncreaseProgress()

            If WithheldMissing(dr.F4806Paid05, dr.F4806With05) Then
                rowError.F4806With05Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid06, dr.F4806With06) Then
                rowError.F4806With06Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid07, dr.F4806With07) Then
                rowError.F4806With07Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid08, dr.F4806With08) Then
                rowError.F4806With08Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid09, dr.F4806With09) Then
                rowError.F4806With09Flag = True
                processCounter += 1
            End If

            If WithheldMissing(dr.F4806Paid10, dr.F4806With10) Then
                rowError.F4806With10Flag = True
                processCounter += 1
            End If

            If processCounter > 0 Then
                dataGrid.Rows.Add(rowError)
            End If
        Next
        ' This step after the loop brings the total to 3n + 2, matching the maximum: one before
        ' the loop and three per form.
        Progress.IncreaseProgress()
        Progress.Close()

        If dataGrid.Rows.Count = 0 Then Return True

        MsgBox(GetTextLanguage("Errors were found on your 480.6C. Please print the following error report and verify your information.", "Se encontraron errores en la 480.6C. Refiérase al siguiente reporte."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        Dim ReportPrint As New rptImportError
        Dim taComp As New dsClientDataTableAdapters.tblBasicInfoTableAdapter()
        taComp.Connection = Connection
        Dim companyName As String = taComp.GetCompanyName(EntityID)
        If companyName Is Nothing Then companyName = ""
        ReportPrint.SetDataSource(dataGrid.CopyToDataTable)
        ReportPrint.SetParameterValue(0, companyName)
        ReportPrint.SetParameterValue(1, "C")
        Dim oprint As New ReportPreview(ReportPrint, "Import Errors")
        oprint.ShowDialog()

        'The Validations found error... return no.
        '*************************************************************************************************************
        Return False
    End Function
    ''' <summary>
    ''' Type "X" variant of the same checks. It uses the 9-character number and 5-or-9 zip rules of
    ''' A and B, and sends paid amounts 01 to 10 through ValidAmountsPaid for forms that are not
    ''' amended. It has no withheld checks and no bank-account rule. Its error message uses the
    ''' Critical style where the other validators use Exclamation.
    ''' </summary>
    Public Function ValidF4806D() As Boolean
        Dim dsData As New dsClientData
        Dim basicFunctions As New VALRENO.Utilities.Functions

        Dim processCounter As Long
        Dim rowError As dsImport.tblImportErrorRow
        Dim TAF4806XVAL As New dsClientDataTableAdapters.tblF4806XValidationTableAdapter
        Dim AccountType As String
        Dim dataGrid As dsImport.tblImportErrorDataTable
        Dim recordCounter As Long
        Dim F4806XTA As New dsClientDataTableAdapters.tblF4806XTableAdapter
        AccountType = "X"
        dataGrid = New dsImport.tblImportErrorDataTable()
        TAF4806XVAL.Connection = Connection
        F4806XTA.Connection = Connection

        TAF4806XVAL.FillAll(dsData.tblF4806XValidation, EntityID, AccountType)

        'Validate if the user has created her 480.6D.
        '*************************************************************************************************************

        If dsData.tblF4806XValidation.Rows.Count = 0 Then
            MsgBox(GetTextLanguage("You have not created any forms 480.6D.", "No tiene ninguna 480.6D creada."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
            Return True
        End If
        recordCounter = 0
        Dim Progress As New ProgressBar("Validating form 480.6D", 0, 100, 1)
        Progress.progressMax = dsData.tblF4806XValidation.Rows.Count * 3 + 2

        Progress.InitializeProgress()
        Progress.Show()
        Progress.IncreaseProgress()

        For Each dr As dsClientData.tblF4806XValidationRow In dsData.tblF4806XValidation.Rows
            recordCounter += 1
            Progress.IncreaseProgress()
            rowError = dataGrid.NewtblImportErrorRow
            rowError.LineNumber = recordCounter
            rowError.SocialSecurityNo = dr.SocialSecurityNo

            processCounter = 0
            Dim payeeID As Integer? = TAF4806XVAL.GetPayeeID(dr.F4806XID)
            Dim bankAccountID As Integer? = TAF4806XVAL.GetBankAccID(dr.F4806XID)
            Dim ID As Integer? = F4806XTA.CheckIfFormExists(AccountType, payeeID, bankAccountID, dr.F4806XID)
            If ID.HasValue Then
                rowError.DuplicateFlag = True
                processCounter += 1
            End If
            Progress.IncreaseProgress()
            If dr.SocialSecurityNo.Length <> 9 Then
                rowError.SocialSecurityNoFlag = True
                processCounter += 1
            End If
            If Not ValidSocialSecurity(dr.SocialSecurityNo) Then
                processCounter += 1
                rowError.SocialSecurityNoFlag = True
            End If
            If dr.Name.Length < 2 Then
                rowError.NameFlag = True
                processCounter += 1
            End If

            If dr.PayeeAddress1.Length = 0 Then
                rowError.PayeeAddress1Flag = True
                processCounter += 1
            End If

            If dr.PayeeAddress2.Length > 0 And dr.PayeeAddress1.Length = 0 Then
                rowError.PayeeAddress1Flag = True
                processCounter += 1
            End If

            If dr.PayeeCity.Length = 0 Then
                rowError.PayeeCityFlag = True
                processCounter += 1
            End If

            If dr.PayeeState.Length <> 2 Then
                rowError.PayeeStateFlag = True
                processCounter += 1
            End If
            Progress.IncreaseProgress()
            If dr.PayeeZip.Length <> 5 And dr.PayeeZip.Length <> 9 Then
                rowError.PayeeZipCodeFlag = True
                processCounter += 1
            End If
            Dim dtAMD As DateTime
            If dr.F4806XAmended Then
                If Not DateTime.TryParse(dr.AmendedDate, dtAMD) Then
                    rowError.AmendedDateFlag = True
                    processCounter += 1
                End If
            End If
            ' Unlike A and B, a failure here also sets the Paid10 flag, matching the ten columns
            ' passed in.
            If Not ValidAmountsPaid(dr.F4806Paid01, dr.F4806Paid02, dr.F4806Paid03, dr.F4806Paid04, dr.F4806Paid05, dr.F4806Paid06, dr.F4806Paid07, _
                           dr.F4806Paid08, dr.F4806Paid09, dr.F4806Paid10) And Not dr.F4806XAmended = True Then
                rowError.F4806Paid01Flag = True
                rowError.F4806Paid02Flag = True
                rowError.F4806Paid03Flag = True
                rowError.F4806Paid04Flag = True
                rowError.F4806Paid05Flag = True
                rowError.F4806Paid06Flag = True
                rowError.F4806Paid07Flag = True
                rowError.F4806Paid08Flag = True
                rowError.F4806Paid09Flag = True
                rowError.F4806Paid10Flag = True
                processCounter += 1
            End If


            If processCounter > 0 Then
                dataGrid.Rows.Add(rowError)
            End If

        Next
        Progress.IncreaseProgress()
        Progress.Close()

        If dataGrid.Rows.Count = 0 Then Return True

        MsgBox(GetTextLanguage("Errors were found on your 480.6D. Please print the following error report and verify your information.", "Se encontraron errores en la 480.6D. Refiérase al siguiente reporte."), MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        Dim ReportPrint As New rptImportError
        Dim taComp As New dsClientDataTableAdapters.tblBasicInfoTableAdapter()
        taComp.Connection = Connection
        Dim companyName As String = taComp.GetCompanyName(EntityID)
        If companyName Is Nothing Then companyName = ""
        ReportPrint.SetDataSource(dataGrid.CopyToDataTable)
        ReportPrint.SetParameterValue(0, companyName)
        ReportPrint.SetParameterValue(1, "D")
        Dim oprint As New ReportPreview(ReportPrint, "Import Errors")
        oprint.ShowDialog()

        'The Validations found error... return no.
        '*************************************************************************************************************
        Return False

    End Function
#End Region

#End Region

#Region " Sub - Routines "


    ''' <summary>
    ''' Writes one electronic filing log row for the entity and type. The row holds the label from
    ''' the type code, the number of forms, the sum of Paid01-Paid10, the sum of With01-With10, the
    ''' current short date and time as text, and 0. Column 11 is left out of both sums. For example,
    ''' two forms with paid totals 100 and 50 and withheld 10 log count 2, paid 150 and withheld 10.
    ''' </summary>
    Private Sub InsertEFConfirmRecord(ByVal FormType As String)

        Dim F4806XTA As OleDbDataAdapter
        Dim EFLogTA As dsClientDataTableAdapters.tblElectronicFilingLogTableAdapter
        Dim sqlString As String

        Dim EFQtyPaid01 As Decimal = 0
        Dim EFQtyWith01 As Decimal = 0
        Dim EFFormCount As Integer = 0

        Dim EFData As dsClientData = New dsClientData
        EFLogTA = New dsClientDataTableAdapters.tblElectronicFilingLogTableAdapter
        EFLogTA.Connection = Connection

        Dim RowSummary As dsClientData.tblSummaryRow


        Dim F4806String As String = ""
        ' An unknown code leaves the label empty, and the log row is still inserted with that
        ' empty label.
        Select Case FormType
            Case "2"
                F4806String = "480.6A"
            Case "3"
                F4806String = "480.6B"
            Case "5"
                F4806String = "480.6C"
            Case "X"
                F4806String = "480.6D"
        End Select

        ' Aggregate query without GROUP BY, filtered by entity and type code. Its single row feeds
        ' the sums below.
        sqlString = "SELECT " &
                    "SUM(qryF4806X_ElectronicFiling.F4806Paid01) AS F4806Paid01, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806Paid02) AS F4806Paid02, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806Paid03) AS F4806Paid03, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806Paid04) AS F4806Paid04, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806Paid05) AS F4806Paid05, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806Paid06) AS F4806Paid06, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806Paid07) AS F4806Paid07, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806Paid08) AS F4806Paid08, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806Paid09) AS F4806Paid09, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806Paid10) AS F4806Paid10, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806With01) AS F4806With01, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806With02) AS F4806With02, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806With03) AS F4806With03, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806With04) AS F4806With04, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806With05) AS F4806With05, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806With06) AS F4806With06, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806With07) AS F4806With07, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806With08) AS F4806With08, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806With09) AS F4806With09, " &
                    "SUM(qryF4806X_ElectronicFiling.F4806With10) AS F4806With10, " &
                    "COUNT(qryF4806X_ElectronicFiling.F4806XID) AS FormsCount " &
                    "FROM qryF4806X_ElectronicFiling " &
                    "WHERE qryF4806X_ElectronicFiling.EntityID = " & EntityID & " AND  " &
                    "qryF4806X_ElectronicFiling.F4806XType='" & FormType & "' "

        F4806XTA = New OleDbDataAdapter(sqlString, Connection)
        F4806XTA.Fill(EFData.tblSummary)


        ' The totals start at zero and stay there if the query yields no row.
        If EFData.tblSummary.Rows.Count > 0 Then
            RowSummary = EFData.tblSummary.Rows(0)
            EFQtyPaid01 = RowSummary.F4806Paid01 + RowSummary.F4806Paid02 + RowSummary.F4806Paid03 + _
                        RowSummary.F4806Paid04 + RowSummary.F4806Paid05 + RowSummary.F4806Paid06 + _
                        RowSummary.F4806Paid07 + RowSummary.F4806Paid08 + RowSummary.F4806Paid09 + RowSummary.F4806Paid10

            EFQtyWith01 = RowSummary.F4806With01 + RowSummary.F4806With02 + RowSummary.F4806With03 + _
                        RowSummary.F4806With04 + RowSummary.F4806With05 + RowSummary.F4806With06 + _
                        RowSummary.F4806With07 + RowSummary.F4806With08 + RowSummary.F4806With09 + RowSummary.F4806With10
            EFFormCount = RowSummary.FormsCount
        End If

        ' Date and time are stored as text in the current culture's short patterns, so the logged
        ' format follows the machine's regional settings.
        EFLogTA.Insert(EntityID, EFFormCount, EFQtyPaid01, EFQtyWith01,
                       DateTime.Now.ToShortDateString,
                       DateTime.Now.ToShortTimeString,
                       0, F4806String)

    End Sub

    ''' <summary>
    ''' Appends one 4805 summary record for the summary row's type to the4805String; the caller adds
    ''' the line break. Totals depend on the type: "2" sums Paid01-Paid09 with withheld 0; "3" sums
    ''' 01-10 for both; "5" sums 01-11 for both; "X" sums Paid01-Paid10 with withheld 0. For
    ''' example, type "3" with Paid01 = 1000, Paid02 = 500 and With01 = 70 gives 1500 paid and 70
    ''' withheld.
    ''' </summary>
    Private Sub Load4805_Specification(ByVal dr As dsClientData.tblSummaryRow)
        Dim taF4806XQty As New dsClientDataTableAdapters.tblF4806XCTableAdapter()
        Dim QtyPaid As Decimal
        Dim QtyWithheld As Decimal
        Dim AmendedCounter As Integer?

        taF4806XQty.Connection = Connection

        ' An unknown type leaves both totals at their default of zero without raising an error.
        Select Case dr.F4806XType
            Case "2"
                QtyPaid = dr.F4806Paid01 + dr.F4806Paid02 + dr.F4806Paid03 + dr.F4806Paid04 + dr.F4806Paid05 + dr.F4806Paid06 + dr.F4806Paid07 + dr.F4806Paid08 + dr.F4806Paid09
                QtyWithheld = 0
            Case "3"
                QtyPaid = dr.F4806Paid01 + dr.F4806Paid02 + dr.F4806Paid03 + dr.F4806Paid04 + dr.F4806Paid05 + dr.F4806Paid06 + dr.F4806Paid07 + dr.F4806Paid08 + dr.F4806Paid09 + dr.F4806Paid10
                QtyWithheld = dr.F4806With01 + dr.F4806With02 + dr.F4806With03 + dr.F4806With04 + dr.F4806With05 + dr.F4806With06 + dr.F4806With07 + dr.F4806With08 + dr.F4806With09 + dr.F4806With10
            Case "5"
                QtyPaid = dr.F4806Paid01 + dr.F4806Paid02 + dr.F4806Paid03 + dr.F4806Paid04 + dr.F4806Paid05 + dr.F4806Paid06 + dr.F4806Paid07 + dr.F4806Paid08 + dr.F4806Paid09 + dr.F4806Paid10 + dr.F4806Paid11
                QtyWithheld = dr.F4806With01 + dr.F4806With02 + dr.F4806With03 + dr.F4806With04 + dr.F4806With05 + dr.F4806With06 + dr.F4806With07 + dr.F4806With08 + dr.F4806With09 + dr.F4806With10 + dr.F4806With11
            Case "X"
                QtyPaid = dr.F4806Paid01 + dr.F4806Paid02 + dr.F4806Paid03 + dr.F4806Paid04 + dr.F4806Paid05 + dr.F4806Paid06 + dr.F4806Paid07 + dr.F4806Paid08 + dr.F4806Paid09 + dr.F4806Paid10
                QtyWithheld = 0
        End Select

        With the4805String
            ' If each call yields exactly its width, the fields fall as follows. Position 1 is
            ' blank, 2-10 nine zeros, 11-12 the host marker, 13 the type, 14 "2" (detail records
            ' use "1"), 15 the amendment indicator, 16-17 blank, 18-21 the year, 22-23 blank and
            ' 24-32 the company ID. The company block therefore starts at 24 here, against 32 in
            ' detail records.
            .Append(" ")
            .Append("000000000")
            ' IEL hosts put "II" in positions 11-12; other hosts leave them blank.
            If MyHostType = ReturnType.IEL Then
                .Append("II")
            Else
                .Append(Utilities.FillBlanks("", 2, " "))
            End If
            .Append(dr.F4806XType)
            .Append("2")
            ' The summary is marked "A" when GetAmendedCount reports at least one amended form of
            ' this type for the entity. It is marked "O" when the count is zero or no value comes
            ' back.
            AmendedCounter = taF4806XQty.GetAmendedCount(dr.F4806XType, EntityID)
            If AmendedCounter.HasValue Then
                If AmendedCounter.Value > 0 Then
                    .Append("A")
                Else
                    .Append("O")
                End If
            Else
                .Append("O")
            End If
            .Append(Utilities.FillBlanks("", 2, " "))
            ' Positions 18-21 carry the literal "2011"; CurrentTaxYear is not consulted here.
            .Append(Utilities.FillBlanks("2011", 4, " "))
            .Append(Utilities.FillBlanks("", 2, " "))
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " "))
            ' Company name, address lines and city take 30, 35, 35 and 13 characters after
            ' CleanString, covering positions 33 to 145.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " "))
            ' The zip is filled to nine characters with "0", while text fields are filled with
            ' blanks.
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0"))
            .Append(Utilities.FillBlanks("", 2, " "))
            ' Form count as ten digits, so 7 becomes "0000000007", at 159-168. The withheld total
            ' comes next at 169-183, ahead of the paid total at 184-198.
            .Append(Format(dr.FormsCount, "0000000000"))
            .Append(Utilities.FillCurrency(QtyWithheld, 15, "0", False))
            .Append(Utilities.FillCurrency(QtyPaid, 15, "0", False))

            ' Position 199: business type 1 gives "I", 2 or 3 "C", 4 or 5 "P", 6 "T", and any
            ' other value "O".
            Select Case dr.CompanyTypeofBusiness
                Case 1
                    .Append("I")
                Case 2, 3
                    .Append("C")
                Case 4, 5
                    .Append("P")
                Case 6
                    .Append("T")
                Case Else
                    .Append("O")
            End Select
            ' Blank filler from 200 to 2494 and six zeros from 2495 to 2500 give the summary the
            ' same 2500-character length as the detail records, which end with a six-character
            ' date in that same place.
            .Append(Utilities.FillBlanks("", 2295, " "))
            .Append(Utilities.FillCurrency(0, 6, "0", False))
        End With
    End Sub

    ''' <summary>
    ''' Appends one detail record for a type "2" form to the4806AString; the caller adds the line
    ''' break. The layout follows the position comments, assuming each FillBlanks and FillCurrency
    ''' call yields exactly its width. Amounts are 12-character fields from 321, with Paid07 placed
    ''' before Paid06 and a blank field at 405. The record ends at 2500 with the amended date or six
    ''' zeros.
    ''' </summary>
    Private Sub Load4806A_Specification(ByVal dr As dsClientData.tblElectronicFilingRow)
        With the4806AString
            .Append(" ") 'Position 01
            ' Long.Parse needs a numeric ControlNumber, which is then zero-padded to nine digits,
            ' so "4521" becomes "000004521". An empty or non-numeric value throws, and the
            ' caller's Try turns that into a False result.
            .Append(Format(Long.Parse(dr.ControlNumber), "000000000")) 'Position 02 - 10
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 11 - 12
            .Append(Utilities.FillBlanks(dr.F4806XType, 1, " ").ToString) 'Position 13
            .Append("1") 'Position 14
            ' Position 15 is "O" for a form that is not amended. An amended form whose
            ' Paid01-Paid09 sum is zero gets "X", and an amended form with any amount gets "A".
            ' Paid10 is not part of this test.
            If dr.F4806XAmended = 0 Then
                .Append("O")
            ElseIf dr.F4806Paid01 + dr.F4806Paid02 + dr.F4806Paid03 + dr.F4806Paid04 + dr.F4806Paid05 + _
                                        dr.F4806Paid06 + dr.F4806Paid07 + dr.F4806Paid08 + dr.F4806Paid09 = 0 Then
                .Append("X") 'Position 15
            Else
                .Append("A")
            End If
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 16 - 17
            .Append(Utilities.FillBlanks("2011", 4, " ")) 'Position 18 - 21
            .Append(Utilities.FillBlanks("", 8, " ")) 'Position 22 - 29
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 30 - 31
            ' Positions 22-31 stay blank. The company ID starts at 32, eight places later than in
            ' the 4805 summary.
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " ")) 'Position 32 - 40
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " ")) 'Position 41 - 70
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " ")) 'Position 71 - 105
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " ")) 'Position 106 - 140
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " ")) 'Position 141 - 153
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " ")) 'Position 154 - 155
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0")) 'Position 156 - 164
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 165 - 166
            ' The payee number and account go through CleanString here. Load4806B_Specification
            ' and Load4806C_Specification pass them without it.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.SocialSecurityNo), 9, " ")) 'Posision 167 - 175
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.BankAcctNumber), 20, " ")) 'Posision 176 - 195
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Name), 30, " ")) 'Position 196 - 225
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress1), 35, " ")) 'Position 226 - 260
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress2), 35, " ")) 'Position 261 - 295
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeCity), 13, " ")) 'Posision 296 - 308
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeState), 2, " ")) 'Posision 309 - 310
            ' The payee zip is filled to nine with "0", like the company zip.
            .Append(Utilities.FillBlanks(dr.PayeeZip, 9, "0")) 'Posision 311 - 319
            .Append(Utilities.FillBlanks("", 1, " ")) 'Position 320
            ' Each amount is a 12-character field, zero-filled. The resulting value comes entirely
            ' from FillCurrency.
            .Append(Utilities.FillCurrency(dr.F4806Paid01, 12, "0", False)) 'Position 321 - 332
            .Append(Utilities.FillCurrency(dr.F4806Paid02, 12, "0", False)) 'Position 333 - 344
            .Append(Utilities.FillCurrency(dr.F4806Paid03, 12, "0", False)) 'Position 345 - 356
            .Append(Utilities.FillCurrency(dr.F4806Paid04, 12, "0", False)) 'Position 357 - 368
            .Append(Utilities.FillCurrency(dr.F4806Paid05, 12, "0", False)) 'Position 369 - 380
            .Append(Utilities.FillCurrency(dr.F4806Paid07, 12, "0", False)) 'Position 381 - 392
            .Append(Utilities.FillCurrency(dr.F4806Paid06, 12, "0", False)) 'Position 393 - 404
            .Append(Utilities.FillBlanks("", 12, " ")) 'Position 405 - 416
            .Append(Utilities.FillCurrency(dr.F4806Paid08, 12, "0", False)) 'Position 417 - 428
            .Append(Utilities.FillCurrency(dr.F4806Paid09, 12, "0", False)) 'Position 429 - 440
            ' Filler from 441 to 2494 leaves exactly six characters for the date at 2495-2500.
            .Append(Utilities.FillBlanks("", 2054, " ")) 'Position 441 - 2494
            Dim dte As String = dr.AmendedDate
            Dim dta As DateTime
            ' The closing date is written as day, month and two-digit year, so an AmendedDate of 7
            ' March 2011 gives "070311". This happens only when the form is amended and the text
            ' parses; otherwise six zeros are written. The order differs from FormatDate's
            ' month-day-year output.
            If dr.F4806XAmended = True And DateTime.TryParse(dte, dta) Then
                .Append(Format(DateTime.Parse(dr.AmendedDate).Day, "00") & Format(DateTime.Parse(dr.AmendedDate).Month, "00") & DateTime.Parse(dr.AmendedDate).Year.ToString.Substring(2, 2))
            Else
                .Append(Utilities.FillCurrency(0, 6, "0", False))
            End If
        End With

    End Sub

    ''' <summary>
    ''' Appends one type "3" detail record to the4806BString, with the same header and payee block
    ''' as 480.6A through position 320. Eleven 22-character slots follow, each a 12-character paid
    ''' amount then its 10-character withheld amount, in the order 01, 02, 03, 04, 09, 06, blank,
    ''' 08, 07, 10, 05. They end at 562, before the filler and the date.
    ''' </summary>
    Private Sub Load4806B_Specification(ByVal dr As dsClientData.tblElectronicFilingRow)
        With the4806BString
            .Append(" ") 'Position 01
            .Append(Format(Long.Parse(dr.ControlNumber), "000000000")) 'Position 02 - 10
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 11 - 12
            .Append(Utilities.FillBlanks(dr.F4806XType, 1, " ").ToString) 'Position 13
            .Append("1") 'Position 14
            ' The indicator rule is the same as for 480.6A. Paid10 is not in the zero-sum test
            ' even though it is written below.
            If dr.F4806XAmended = 0 Then
                .Append("O")
            ElseIf dr.F4806Paid01 + dr.F4806Paid02 + dr.F4806Paid03 + dr.F4806Paid04 + dr.F4806Paid05 + _
                            dr.F4806Paid06 + dr.F4806Paid07 + dr.F4806Paid08 + dr.F4806Paid09 = 0 Then
                .Append("X") 'Position 15
            Else
                .Append("A")
            End If
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 16 - 17
            .Append(Utilities.FillBlanks("2011", 4, " ")) 'Position 18 - 21
            .Append(Utilities.FillBlanks("", 8, " ")) 'Position 22 - 29
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 30 - 31
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " ")) 'Position 32 - 40
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " ")) 'Position 41 - 70
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " ")) 'Position 71- 105
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " ")) 'Position 106 - 140
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " ")) 'Position 141 - 153
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " ")) 'Position 154 - 155
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0")) 'Position 156 - 164
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 165 - 166
            ' The payee number and account are written without CleanString in this record.
            .Append(Utilities.FillBlanks(dr.SocialSecurityNo, 9, " ")) 'Posision 167 - 175
            .Append(Utilities.FillBlanks(dr.BankAcctNumber, 20, " ")) 'Posision 176 - 195
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Name), 30, " ")) 'Position 196 - 225
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress1), 35, " ")) 'Position 226 - 260
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress2), 35, " ")) 'Position 261 - 295
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeCity), 13, " ")) 'Posision 296 - 308
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeState), 2, " ")) 'Posision 309 - 310
            .Append(Utilities.FillBlanks(dr.PayeeZip, 9, "0")) 'Posision 311 - 319
            .Append(Utilities.FillBlanks("", 1, " ")) 'Position 320
            .Append(Utilities.FillCurrency(dr.F4806Paid01, 12, "0", False)) 'Position 321
            .Append(Utilities.FillCurrency(dr.F4806With01, 10, "0", False)) 'Position 333
            .Append(Utilities.FillCurrency(dr.F4806Paid02, 12, "0", False)) 'Position 343
            .Append(Utilities.FillCurrency(dr.F4806With02, 10, "0", False)) 'Position 355
            .Append(Utilities.FillCurrency(dr.F4806Paid03, 12, "0", False)) 'Position 365
            .Append(Utilities.FillCurrency(dr.F4806With03, 10, "0", False)) 'Position 377
            .Append(Utilities.FillCurrency(dr.F4806Paid04, 12, "0", False)) 'Position 387
            .Append(Utilities.FillCurrency(dr.F4806With04, 10, "0", False)) 'Position 399
            .Append(Utilities.FillCurrency(dr.F4806Paid09, 12, "0", False)) 'Position 409
            .Append(Utilities.FillCurrency(dr.F4806With09, 10, "0", False)) 'Position 421
            .Append(Utilities.FillCurrency(dr.F4806Paid06, 12, "0", False)) 'Position 431
            .Append(Utilities.FillCurrency(dr.F4806With06, 10, "0", False)) 'Position 443
            ' The 22-character blank slot keeps the pair layout aligned, so Paid08 starts at 475.
            .Append(Utilities.FillBlanks("", 22, " ")) 'Position 453
            .Append(Utilities.FillCurrency(dr.F4806Paid08, 12, "0", False)) 'Position 475
            .Append(Utilities.FillCurrency(dr.F4806With08, 10, "0", False)) 'Position 487
            .Append(Utilities.FillCurrency(dr.F4806Paid07, 12, "0", False)) 'Position 497
            .Append(Utilities.FillCurrency(dr.F4806With07, 10, "0", False)) 'Position 509
            .Append(Utilities.FillCurrency(dr.F4806Paid10, 12, "0", False)) 'Position 519
            .Append(Utilities.FillCurrency(dr.F4806With10, 10, "0", False)) 'Position 531
            .Append(Utilities.FillCurrency(dr.F4806Paid05, 12, "0", False)) 'Position 541
            .Append(Utilities.FillCurrency(dr.F4806With05, 10, "0", False)) 'Position 553
            ' Filler from 563 to 2494 leaves the final six characters for the date, keeping the
            ' 2500-character length.
            .Append(Utilities.FillBlanks("", 1932, " ")) 'Position 563
            Dim dte As String = dr.AmendedDate
            Dim dta As DateTime
            If dr.F4806XAmended = True And DateTime.TryParse(dte, dta) Then
                .Append(Format(DateTime.Parse(dr.AmendedDate).Day, "00") & Format(DateTime.Parse(dr.AmendedDate).Month, "00") & DateTime.Parse(dr.AmendedDate).Year.ToString.Substring(2, 2))
            Else
                .Append(Utilities.FillCurrency(0, 6, "0", False))
            End If
        End With

    End Sub

    ''' <summary>
    ''' Appends one type "5" detail record to the4806CString. After the shared header and payee
    ''' block, 12 + 10 paid/withheld slots run from 321 in the order 01, 10, 03, 04, 05, 07, 08, a
    ''' blank slot, 09 and 11, ending at 540. A 12-character field at 541-552 and 88 blanks follow,
    ''' then slots 06 and 02 from 641 to 684, then filler and the date to 2500.
    ''' </summary>
    Private Sub Load4806C_Specification(ByVal dr As dsClientData.tblElectronicFilingRow)
        With the4806CString
            .Append(" ") 'Position 01
            .Append(Format(Long.Parse(dr.ControlNumber), "000000000")) 'Position 02 - 10
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 11 - 12
            .Append(Utilities.FillBlanks(dr.F4806XType, 1, " ").ToString) 'Position 13
            .Append("1") 'Position 14
            ' The zero test for "X" includes Paid10 here but leaves out Paid11.
            If dr.F4806XAmended = 0 Then
                .Append("O")
            ElseIf dr.F4806Paid01 + dr.F4806Paid02 + dr.F4806Paid03 + dr.F4806Paid04 + dr.F4806Paid05 + _
                    dr.F4806Paid06 + dr.F4806Paid07 + dr.F4806Paid08 + dr.F4806Paid09 + dr.F4806Paid10 = 0 Then
                .Append("X") 'Position 15
            Else
                .Append("A")
            End If
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 16 - 17
            .Append(Utilities.FillBlanks("2011", 4, " ")) 'Position 18 - 21
            .Append(Utilities.FillBlanks("", 8, " ")) 'Position 22 - 29
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 30 - 31
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " ")) 'Position 32 - 40
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " ")) 'Position 41 - 70
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " ")) 'Position 71- 105
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " ")) 'Position 106 - 140
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " ")) 'Position 141 - 153
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " ")) 'Position 154 - 155
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0")) 'Position 156 - 164
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 165 - 166
            ' A number that is nine characters and numeric goes into 167-175. Anything else puts
            ' nine zeros there and sends the raw value to the 12-character field at 541-552, so
            ' exactly one of the two places carries it. For example, "12-345678" gives "000000000"
            ' here and the text later.
            If Len(dr.SocialSecurityNo) = 9 And IsNumeric(dr.SocialSecurityNo) Then
                .Append(Utilities.FillBlanks(dr.SocialSecurityNo, 9, " "))  'Posision 167 - 175
            Else
                .Append("000000000")
            End If
            .Append(Utilities.FillBlanks(dr.BankAcctNumber, 20, " ")) 'Posision 176 - 195
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Name), 30, " ")) 'Position 196 - 225
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress1), 35, " ")) 'Position 226 - 260
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress2), 35, " ")) 'Position 261 - 295
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeCity), 13, " ")) 'Posision 296 - 308
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeState), 2, " ")) 'Posision 309 - 310
            ' This zip is filled with blanks, while the other records fill it with zeros.
            .Append(Utilities.FillBlanks(dr.PayeeZip, 9, " ")) 'Posision 311 - 319
            .Append(Utilities.FillBlanks("", 1, " ")) 'Position 320
            .Append(Utilities.FillCurrency(dr.F4806Paid01, 12, "0", False)) 'Position 321
            .Append(Utilities.FillCurrency(dr.F4806With01, 10, "0", False)) 'Position 333
            .Append(Utilities.FillCurrency(dr.F4806Paid10, 12, "0", False)) 'Position 343
            .Append(Utilities.FillCurrency(dr.F4806With10, 10, "0", False)) 'Position 355
            .Append(Utilities.FillCurrency(dr.F4806Paid03, 12, "0", False)) 'Position 365
            .Append(Utilities.FillCurrency(dr.F4806With03, 10, "0", False)) 'Position 377
            .Append(Utilities.FillCurrency(dr.F4806Paid04, 12, "0", False)) 'Position 387
            .Append(Utilities.FillCurrency(dr.F4806With04, 10, "0", False)) 'Position 399
            .Append(Utilities.FillCurrency(dr.F4806Paid05, 12, "0", False)) 'Position 409
            .Append(Utilities.FillCurrency(dr.F4806With05, 10, "0", False)) 'Position 421
            .Append(Utilities.FillCurrency(dr.F4806Paid07, 12, "0", False)) 'Position 431
            .Append(Utilities.FillCurrency(dr.F4806With07, 10, "0", False)) 'Position 443
            .Append(Utilities.FillCurrency(dr.F4806Paid08, 12, "0", False)) 'Position 453
            .Append(Utilities.FillCurrency(dr.F4806With08, 10, "0", False)) 'Position 465
            .Append(Utilities.FillBlanks("", 22, " ")) 'Position 475
            .Append(Utilities.FillCurrency(dr.F4806Paid09, 12, "0", False)) 'Position 497
            .Append(Utilities.FillCurrency(dr.F4806With09, 10, "0", False)) 'Position 509
            ' Column 11's paid and withheld amounts take 519-540, a slot the other record types do
            ' not have.
            .Append(Utilities.FillCurrency(dr.F4806Paid11, 12, "0", False))
            .Append(Utilities.FillCurrency(dr.F4806With11, 10, "0", False))
            ' Mirror of the earlier test: 541-552 holds the raw number only when 167-175 got
            ' zeros, and is blank otherwise.
            If Not (Len(dr.SocialSecurityNo) = 9 And IsNumeric(dr.SocialSecurityNo)) Then
                .Append(Utilities.FillBlanks(dr.SocialSecurityNo, 12, " "))
            Else
                .Append(Utilities.FillBlanks("", 12, " "))
            End If
            ' The 88 blanks carry the layout to 640, so slot 06 starts at 641.
            .Append(Utilities.FillBlanks("", 88, " ")) 'New spaces
            .Append(Utilities.FillCurrency(dr.F4806Paid06, 12, "0", False)) 'Position 641
            .Append(Utilities.FillCurrency(dr.F4806With06, 10, "0", False)) 'Position 653
            .Append(Utilities.FillCurrency(dr.F4806Paid02, 12, "0", False)) 'Position 663
            .Append(Utilities.FillCurrency(dr.F4806With02, 10, "0", False)) 'Position 675
            ' Filler from 685 to 2494 leaves six characters for the date.
            .Append(Utilities.FillBlanks("", 1810, " ")) 'Position 685
            Dim dte As String = dr.AmendedDate
            Dim dta As DateTime
            If dr.F4806XAmended = True And DateTime.TryParse(dte, dta) Then
                .Append(Format(DateTime.Parse(dr.AmendedDate).Day, "00") & Format(DateTime.Parse(dr.AmendedDate).Month, "00") & DateTime.Parse(dr.AmendedDate).Year.ToString.Substring(2, 2))
            Else
                .Append(Utilities.FillCurrency(0, 6, "0", False))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Appends one type "X" detail record to the4806DString. Ten 12-character paid amounts run from
    ''' 321 in the order 01, 02, 03, 04, 10, 05, 06, blank, 08, 09. Seven one-character flags follow
    ''' at 441-448 with a blank at 444, then Paid07 at 449-460, then filler and the date.
    ''' </summary>
    Private Sub Load4806D_Specification(ByVal dr As dsClientData.tblElectronicFilingRow)
        With the4806DString
            .Append(" ") 'Position 01
            .Append(Format(Long.Parse(dr.ControlNumber), "000000000")) 'Position 02 - 10
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 11 - 12
            .Append(Utilities.FillBlanks(dr.F4806XType, 1, " ").ToString) 'Position 13
            .Append("1") 'Position 14
            ' The indicator rule is the same as in the other records, with Paid01-Paid10 in the
            ' zero-sum test.
            If dr.F4806XAmended = 0 Then
                .Append("O")
            ElseIf dr.F4806Paid01 + dr.F4806Paid02 + dr.F4806Paid03 + dr.F4806Paid04 + dr.F4806Paid05 + _
                    dr.F4806Paid06 + dr.F4806Paid07 + dr.F4806Paid08 + dr.F4806Paid09 + dr.F4806Paid10 = 0 Then
                .Append("X") 'Position 15
            Else
                .Append("A")
            End If
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 16 - 17
            .Append(Utilities.FillBlanks("2011", 4, " ")) 'Position 18 - 21
            .Append(Utilities.FillBlanks("", 8, " ")) 'Position 22 - 29
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 30 - 31
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " ")) 'Position 32 - 40
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " ")) 'Position 41 - 70
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " ")) 'Position 71- 105
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " ")) 'Position 106 - 140
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " ")) 'Position 141 - 153
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " ")) 'Position 154 - 155
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0")) 'Position 156 - 164
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 165 - 166
            ' The payee number and account go through CleanString, as in the 480.6A record.
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.SocialSecurityNo), 9, " "))   'Posision 167 - 175
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.BankAcctNumber), 20, " ")) 'Posision 176 - 195
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Name), 30, " ")) 'Position 196 - 225
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress1), 35, " ")) 'Position 226 - 260
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress2), 35, " ")) 'Position 261 - 295
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeCity), 13, " "))  'Posision 296 - 308
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeState), 2, " "))  'Posision 309 - 310
            .Append(Utilities.FillBlanks(dr.PayeeZip, 9, "0")) 'Posision 311 - 319
            .Append(Utilities.FillBlanks("", 1, " ")) 'Position 320
            .Append(Utilities.FillCurrency(dr.F4806Paid01, 12, "0", False)) 'Position 321
            .Append(Utilities.FillCurrency(dr.F4806Paid02, 12, "0", False)) 'Position 333
            .Append(Utilities.FillCurrency(dr.F4806Paid03, 12, "0", False)) 'Position 345
            .Append(Utilities.FillCurrency(dr.F4806Paid04, 12, "0", False)) 'Position 357
            .Append(Utilities.FillCurrency(dr.F4806Paid10, 12, "0", False)) 'Position 369
            .Append(Utilities.FillCurrency(dr.F4806Paid05, 12, "0", False)) 'Position 381
            .Append(Utilities.FillCurrency(dr.F4806Paid06, 12, "0", False)) 'Position 393
            .Append(Utilities.FillBlanks("", 12, " ")) 'Position 405
            .Append(Utilities.FillCurrency(dr.F4806Paid08, 12, "0", False)) 'Position 417
            .Append(Utilities.FillCurrency(dr.F4806Paid09, 12, "0", False)) 'Position 429
            ' Each flag writes "Y" when set and a blank otherwise. IIf evaluates both branches,
            ' which has no effect with these constant strings.
            .Append(IIf(dr.F4806DLine8A = False, " ", "Y"))
            .Append(IIf(dr.F4806DLine8B = False, " ", "Y"))
            .Append(IIf(dr.F4806DLine8C = False, " ", "Y"))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(IIf(dr.F4806DLine9A = False, " ", "Y"))
            .Append(IIf(dr.F4806DLine9B = False, " ", "Y"))
            .Append(IIf(dr.F4806DLine9C = False, " ", "Y"))
            .Append(IIf(dr.F4806DLine9D = False, " ", "Y"))
            ' Paid07 is written after the flags at 449-460 rather than in the amount block, and it
            ' is not fed into the4805String totals differently: Load4805_Specification still sums
            ' Paid01-Paid10 for this type.
            .Append(Utilities.FillCurrency(dr.F4806Paid07, 12, "0", False))
            ' Filler from 461 to 2494 keeps the date at 2495-2500, giving the same 2500-character
            ' length as the other records.
            .Append(Utilities.FillBlanks("", 2034, " "))
            Dim dte As String = dr.AmendedDate
            Dim dta As DateTime
            If dr.F4806XAmended = True And DateTime.TryParse(dte, dta) Then
                .Append(Format(DateTime.Parse(dr.AmendedDate).Day, "00") & Format(DateTime.Parse(dr.AmendedDate).Month, "00") & DateTime.Parse(dr.AmendedDate).Year.ToString.Substring(2, 2))
            Else
                .Append(Utilities.FillCurrency(0, 6, "0", False))
            End If
        End With
    End Sub
#End Region

End Class
