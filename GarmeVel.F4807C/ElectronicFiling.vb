' Turns the stored F480.7C payee forms into two fixed-width text outputs: one 4807C detail record
' per form and a single 4805 summary record for the filing entity. The two creation methods follow
' the same steps. They validate the forms, make sure control numbers are assigned, load detail and
' summary rows through OleDb, and build the text through Load4805_Specification and
' Load4807C_Specification. They then mark the forms as e-filed. CreateDisk writes the text to two
' files in a folder the user picks, while CreateDiskIEL returns the text through its ByRef
' arguments. The builders append to the class-level StringBuilders, so the creation methods must
' create those builders before calling them.
Imports System.Data.OleDb
Imports VALRENO.Utilities
Imports System.IO
Imports System.Text

Public Class ElectronicFiling
    Public FormType As String = "Y"
    ''' <summary>
    ''' Holds the 4807C detail text. Both creation methods replace it with a new builder before
    ''' Load4807C_Specification appends to it, so calling that loader first would fail on a Nothing
    ''' reference.
    ''' </summary>
    Private theFileString As StringBuilder
    ''' <summary>
    ''' Holds the 4805 summary text. It is created fresh in each creation method before
    ''' Load4805_Specification appends the single header record.
    ''' </summary>
    Private the4805String As StringBuilder
    ''' <summary>
    ''' Helper used by both record builders for padding, currency and string cleaning. ValidF4807C
    ''' declares a local instance with the same name that hides this one inside that method.
    ''' </summary>
    Private Utilities As New VALRENO.Utilities.Functions

#Region "Constructors"
    ''' <summary>
    ''' The return object is kept so ControlNumbers can be built from it. Connection and EntityID
    ''' are set once in the constructor, and every query and table adapter in this class uses them.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDbConnection
    Private EntityID As Integer

    ''' <summary>
    ''' Takes the connection and entity from whichever return type the host is running. CType throws
    ''' InvalidCastException if the object passed does not match the type selected by MyHostType.
    ''' </summary>
    Sub New(ByVal theTaxReturn As Object)
        TaxReturn = theTaxReturn
        ' ANNUAL and PARENT hosts get explicit casts. Any other host type falls through to the
        ' IELTaxReturn cast, including IEL itself.
        If MyHostType = ReturnType.ANNUAL Then
            With CType(TaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        ElseIf MyHostType = ReturnType.PARENT Then
            With CType(TaxReturn, InformativeTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        Else
            With CType(TaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Builds both outputs without touching the file system and hands the text back through the
    ''' ByRef strings. Those strings are assigned only on the success path, so on any False return
    ''' the caller's values are left as they were.
    ''' </summary>
    Function CreateDiskIEL(ByRef F4807Ctxt As String, ByRef F4805txt As String) As Boolean
        ' Validation runs before control numbers are assigned. If it fails, ValidF4807C has
        ' already shown its error report, so this method just returns.
        If ValidF4807C() = False Then Return False
        'Are All Control Numbers Assigned
        Dim CtrlNumbers As New ControlNumbers(TaxReturn)
        ' Control numbers must exist before loading, because Load4807C_Specification passes
        ' ControlNumber through CInt. A missing or non-numeric value would throw there and end the
        ' run through the catch below.
        If CtrlNumbers.AssignControlNumbers() = False Then 'Control Numbers are needed to eFile
            Return False
        End If
        Dim theData As New dsClientData
        ' Detail query with one row per form, joined to the company's basic information. Rows with
        ' PayeeID 0 are excluded. The ORDER BY makes the detail records come out sorted by social
        ' security number. EntityID is an Integer, so it is concatenated straight into the WHERE
        ' clause.
        Dim daElectronicFiling As New OleDb.OleDbDataAdapter("SELECT qryF4807C_ElectronicFiling.F4807CID, qryF4807C_ElectronicFiling.EntityID, qryF4807C_ElectronicFiling.PayeeID, qryF4807C_ElectronicFiling.Name, qryF4807C_ElectronicFiling.SocialSecurityNo, " & _
                                                             " qryF4807C_ElectronicFiling.PayeeCode, qryF4807C_ElectronicFiling.PayeeAddress1, qryF4807C_ElectronicFiling.PayeeAddress2, qryF4807C_ElectronicFiling.PayeeCity, qryF4807C_ElectronicFiling.PayeeState, qryF4807C_ElectronicFiling.PayeeZip, qryF4807C_ElectronicFiling.TypeOfBusiness, qryF4807C_ElectronicFiling.BankAcctNumber, qryF4807C_ElectronicFiling.optFormDist, qryF4807C_ElectronicFiling.optPlan, qryF4807C_ElectronicFiling.Paid1, qryF4807C_ElectronicFiling.Paid2, qryF4807C_ElectronicFiling.Paid3, qryF4807C_ElectronicFiling.Paid4, qryF4807C_ElectronicFiling.Paid5, qryF4807C_ElectronicFiling.Paid6, qryF4807C_ElectronicFiling.Paid7, qryF4807C_ElectronicFiling.Paid8, qryF4807C_ElectronicFiling.Paid9, qryF4807C_ElectronicFiling.Paid10, qryF4807C_ElectronicFiling.Paid11, qryF4807C_ElectronicFiling.Paid15E, qryF4807C_ElectronicFiling.Paid12, qryF4807C_ElectronicFiling.Paid13, qryF4807C_ElectronicFiling.Paid14, qryF4807C_ElectronicFiling.Paid15A, qryF4807C_ElectronicFiling.Paid15B, qryF4807C_ElectronicFiling.Paid15C, qryF4807C_ElectronicFiling.Paid15D, qryF4807C_ElectronicFiling.DistributionCode, qryF4807C_ElectronicFiling.ControlNumber, qryF4807C_ElectronicFiling.F4807CAmended,qryF4807C_ElectronicFiling.AmendedDate," & _
                                                             " tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyPhysicalAddress1, tblBasicInfo.CompanyPhysicalAddress2, tblBasicInfo.CompanyPhysicalCity, tblBasicInfo.CompanyPhysicalState, tblBasicInfo.CompanyPhysicalZip, tblBasicInfo.CompanyPhone, tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear, tblBasicInfo.CompanyBankAcct, tblBasicInfo.ContactPerson, tblBasicInfo.ContactPhone, tblBasicInfo.ContactEmail, tblBasicInfo.CompanyPIN, tblBasicInfo.CompanyIndustrialCode" & _
                                                             " FROM (qryF4807C_ElectronicFiling INNER JOIN tblBasicInfo ON qryF4807C_ElectronicFiling.EntityID = tblBasicInfo.EntityID)" & _
                                                             " WHERE qryF4807C_ElectronicFiling.EntityID = " & EntityID & " AND qryF4807C_ElectronicFiling.PayeeID<>0" & _
                                                             " ORDER BY qryF4807C_ElectronicFiling.SocialSecurityNo", Connection)

        ' Summary query that counts forms and totals Paid4–Paid8 and Paid11 for the entity,
        ' grouped by the company fields, so it yields one row per distinct set of company data. It
        ' inner-joins tblPayees and has no PayeeID<>0 filter, so FormCount is counted by a
        ' different rule than the detail rows the loop writes.
        Dim daSummary As New OleDb.OleDbDataAdapter("SELECT     COUNT(qryF4807C_ElectronicFiling.F4807CID) AS FormCount, SUM(qryF4807C_ElectronicFiling.Paid4) AS Paid4, SUM(qryF4807C_ElectronicFiling.Paid5) AS Paid5," & _
                                                    " SUM(qryF4807C_ElectronicFiling.Paid6) AS Paid6, SUM(qryF4807C_ElectronicFiling.Paid7) AS Paid7, SUM(qryF4807C_ElectronicFiling.Paid8) AS Paid8, SUM(qryF4807C_ElectronicFiling.Paid11) AS Paid11, tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip," & _
                                                    " tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear" & _
                                                    " FROM         ((qryF4807C_ElectronicFiling INNER JOIN" & _
                                                    " tblPayees ON qryF4807C_ElectronicFiling.PayeeID = tblPayees.PayeeID) INNER JOIN" & _
                                                    " tblBasicInfo ON qryF4807C_ElectronicFiling.EntityID = tblBasicInfo.EntityID)" & _
                                                    " WHERE     (qryF4807C_ElectronicFiling.EntityID = " & EntityID & ")" & _
                                                    " GROUP BY tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip," & _
                                                    " tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear", Connection)
        ' This adapter is used only to stamp the e-filed state once the text has been built.
        Dim taF4807C As New dsClientDataTableAdapters.tblF4807CTableAdapter
        taF4807C.Connection = Connection

        ' A failure in either Fill is reported and the method stops before anything is built or
        ' flagged.
        Try
            'Load the data for the DVD and 4804/4805 file
            daElectronicFiling.Fill(theData.tblElectronicFiling)
            daSummary.Fill(theData.tblSummary)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        ' This check is needed because ValidF4807C returns True when it finds no forms, so an
        ' empty entity gets this far.
        If theData.tblElectronicFiling.Rows.Count = 0 Then
            MsgBox("You don't have any F4807C forms created!", vbCritical, My.Settings.MsgBoxTitle)
            Return False
        End If

        ' The maximum is the row count plus 2: one step for the header, one per form and one at
        ' the end. With 3 forms the bar goes to 5, and the steps are 1 + 3 + 1 = 5.
        Dim prgESF As New ProgressBar("Electronic Filing", 0, theData.tblElectronicFiling.Rows.Count + 2, 1)
        prgESF.Show()

        Try
            the4805String = New StringBuilder("")

            'Get Accounting Firm Information to create coeff 14-14
            Dim dr As dsClientData.tblSummaryRow = CType(theData.tblSummary.Rows(0), dsClientData.tblSummaryRow)


            ' If the summary query returned no rows, Rows(0) above throws. The catch below then
            ' closes the progress bar and returns False.
            theFileString = New StringBuilder("")

            ' The 4805 header is built first and from the summary row only. The detail records go
            ' into a separate builder, so the order between the two outputs does not affect their
            ' contents.
            Call Load4805_Specification(dr)
            prgESF.IncreaseProgress()

            ' The header record gets a single trailing line break.
            the4805String.Append(vbCrLf)

            'Write F4807C
            For Each F4807Crow As dsClientData.tblElectronicFilingRow In theData.tblElectronicFiling.Rows
                Call Load4807C_Specification(F4807Crow)
                prgESF.IncreaseProgress()
                ' Every detail record, including the last one, is followed by CrLf, so the output
                ' ends with a line break.
                theFileString.Append(vbCrLf)
            Next

            prgESF.IncreaseProgress()

            F4807Ctxt = theFileString.ToString
            F4805txt = the4805String.ToString
        Catch ex As Exception
            prgESF.Close()
            MyErrorHandler(ex)
            Return False
        End Try

        ' The progress bar is closed on the success path here and inside the catch on failure, so
        ' it never stays open.
        prgESF.Close()

        'Set the eFiled column to true
        Try
            ' The e-filed flags are set only after both texts are built. If these updates fail,
            ' the ByRef strings have already been assigned, yet the method still returns False.
            taF4807C.UpdateEfiledtoTrueState(Date.Now, EntityID)
            taF4807C.UpdateEfileCorrToTrue(Date.Now)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Interactive version that asks for a folder, writes the two text files there and then marks
    ''' the forms as e-filed. It returns False on every cancel, validation failure or error, and
    ''' True only after both files are written and the flags are updated.
    ''' </summary>
    Function CreateDisk() As Boolean
        ' The file names use the last two characters of the four-character tax year string.
        ' Substring(2, 2) throws if MyCurrentTaxYear is shorter than four characters.
        Dim strF4807Ctxt As String = "F4807CY" & MyCurrentTaxYear.Substring(2, 2) & ".txt"
        Dim strF4805txt As String = "F4805Y" & MyCurrentTaxYear.Substring(2, 2) & ".txt"

        ' In demo mode the method stops before any confirmation, validation or file work.
        If MyIsDemo = True Then
            MsgBox("This feature is not available in DEMO version.", vbCritical, My.Settings.MsgBoxTitle)
            Return False
        End If

        ' Answering No returns before validation runs, so no error report is shown.
        If MsgBox("Are you sure you want to create the Electronic Filing?", MsgBoxStyle.YesNo Or vbQuestion, My.Settings.MsgBoxTitle) = vbNo Then
            Return False
        End If

        ' Validation happens before the folder dialog, so the user fixes data errors before
        ' choosing where to write.
        If ValidF4807C() = False Then Return False

        Dim FileDialog As New FolderBrowserDialog
        ' Cancelling the folder dialog ends the run without any changes.
        If FileDialog.ShowDialog = DialogResult.Cancel Then Return False

        With FileDialog
            Dim FilePath As String = .SelectedPath

            ' Only the two output names are looked for and deleted, even though the message speaks
            ' of all files in the folder. Delete failures are swallowed. The StreamWriters below
            ' are opened with append set to False, so a file that could not be deleted is
            ' overwritten anyway.
            If IO.File.Exists(Path.Combine(FilePath, strF4807Ctxt)) = True Or IO.File.Exists(Path.Combine(FilePath, strF4805txt)) = True Then
                'Ask if is okay to overwrite the file
                If MsgBox(String.Format("Payroll Returns has detected files on {0}. If you proceed all files on {0} will be DELETED. Do you want to continue?", FilePath), MsgBoxStyle.YesNo Or vbQuestion, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                    Try
                        IO.File.Delete(Path.Combine(FilePath, strF4807Ctxt))
                    Catch
                    End Try
                    Try
                        IO.File.Delete(Path.Combine(FilePath, strF4805txt))
                    Catch
                    End Try
                Else
                    Return False
                End If
            End If


            'Are All Control Numbers Assigned
            Dim CtrlNumbers As New ControlNumbers(TaxReturn)
            ' Control numbers are assigned only after the user has committed to a folder.
            ' Declining the overwrite prompt therefore leaves them untouched.
            If CtrlNumbers.AssignControlNumbers() = False Then 'Control Numbers are needed to eFile
                Return False
            End If
            Dim theData As New dsClientData
            ' Same detail and summary queries as CreateDiskIEL, so both paths produce identical
            ' record text for the same data.
            Dim daElectronicFiling As New OleDb.OleDbDataAdapter("SELECT qryF4807C_ElectronicFiling.F4807CID, qryF4807C_ElectronicFiling.EntityID, qryF4807C_ElectronicFiling.PayeeID, qryF4807C_ElectronicFiling.Name, qryF4807C_ElectronicFiling.SocialSecurityNo, " & _
                                                                 " qryF4807C_ElectronicFiling.PayeeCode, qryF4807C_ElectronicFiling.PayeeAddress1, qryF4807C_ElectronicFiling.PayeeAddress2, qryF4807C_ElectronicFiling.PayeeCity, qryF4807C_ElectronicFiling.PayeeState, qryF4807C_ElectronicFiling.PayeeZip, qryF4807C_ElectronicFiling.TypeOfBusiness, qryF4807C_ElectronicFiling.BankAcctNumber, qryF4807C_ElectronicFiling.optFormDist, qryF4807C_ElectronicFiling.optPlan, qryF4807C_ElectronicFiling.Paid1, qryF4807C_ElectronicFiling.Paid2, qryF4807C_ElectronicFiling.Paid3, qryF4807C_ElectronicFiling.Paid4, qryF4807C_ElectronicFiling.Paid5, qryF4807C_ElectronicFiling.Paid6, qryF4807C_ElectronicFiling.Paid7, qryF4807C_ElectronicFiling.Paid8, qryF4807C_ElectronicFiling.Paid9, qryF4807C_ElectronicFiling.Paid10, qryF4807C_ElectronicFiling.Paid11, qryF4807C_ElectronicFiling.Paid15E, qryF4807C_ElectronicFiling.Paid12, qryF4807C_ElectronicFiling.Paid13, qryF4807C_ElectronicFiling.Paid14, qryF4807C_ElectronicFiling.Paid15A, qryF4807C_ElectronicFiling.Paid15B, qryF4807C_ElectronicFiling.Paid15C, qryF4807C_ElectronicFiling.Paid15D, qryF4807C_ElectronicFiling.DistributionCode, qryF4807C_ElectronicFiling.ControlNumber, qryF4807C_ElectronicFiling.F4807CAmended,qryF4807C_ElectronicFiling.AmendedDate," & _
                                                                 " tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyPhysicalAddress1, tblBasicInfo.CompanyPhysicalAddress2, tblBasicInfo.CompanyPhysicalCity, tblBasicInfo.CompanyPhysicalState, tblBasicInfo.CompanyPhysicalZip, tblBasicInfo.CompanyPhone, tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear, tblBasicInfo.CompanyBankAcct, tblBasicInfo.ContactPerson, tblBasicInfo.ContactPhone, tblBasicInfo.ContactEmail, tblBasicInfo.CompanyPIN, tblBasicInfo.CompanyIndustrialCode" & _
                                                                 " FROM (qryF4807C_ElectronicFiling INNER JOIN tblBasicInfo ON qryF4807C_ElectronicFiling.EntityID = tblBasicInfo.EntityID)" & _
                                                                 " WHERE qryF4807C_ElectronicFiling.EntityID = " & EntityID & " AND qryF4807C_ElectronicFiling.PayeeID<>0" & _
                                                                 " ORDER BY qryF4807C_ElectronicFiling.SocialSecurityNo", Connection)

            Dim daSummary As New OleDb.OleDbDataAdapter("SELECT     COUNT(qryF4807C_ElectronicFiling.F4807CID) AS FormCount, SUM(qryF4807C_ElectronicFiling.Paid4) AS Paid4, SUM(qryF4807C_ElectronicFiling.Paid5) AS Paid5," & _
                                                        " SUM(qryF4807C_ElectronicFiling.Paid6) AS Paid6, SUM(qryF4807C_ElectronicFiling.Paid7) AS Paid7, SUM(qryF4807C_ElectronicFiling.Paid8) AS Paid8, SUM(qryF4807C_ElectronicFiling.Paid11) AS Paid11, tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip," & _
                                                        " tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear" & _
                                                        " FROM         ((qryF4807C_ElectronicFiling INNER JOIN" & _
                                                        " tblPayees ON qryF4807C_ElectronicFiling.PayeeID = tblPayees.PayeeID) INNER JOIN" & _
                                                        " tblBasicInfo ON qryF4807C_ElectronicFiling.EntityID = tblBasicInfo.EntityID)" & _
                                                        " WHERE     (qryF4807C_ElectronicFiling.EntityID = " & EntityID & ")" & _
                                                        " GROUP BY tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip," & _
                                                        " tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear", Connection)
            Dim taF4807C As New dsClientDataTableAdapters.tblF4807CTableAdapter
            ' Unlike CreateDiskIEL, this path also uses the tblF4807Cc adapter to set the e-filed
            ' state on that table after the files are written.
            Dim taF4807Cc As New dsClientDataTableAdapters.tblF4807CcTableAdapter
            taF4807Cc.Connection = Connection
            taF4807C.Connection = Connection

            Try
                'Load the data for the DVD and 4804/4805 file
                daElectronicFiling.Fill(theData.tblElectronicFiling)
                daSummary.Fill(theData.tblSummary)
            Catch ex As Exception
                MyErrorHandler(ex)
                Return False
            End Try

            If theData.tblElectronicFiling.Rows.Count = 0 Then
                MsgBox("You don't have any F4807C forms created!", vbCritical, My.Settings.MsgBoxTitle)
                Return False
            End If

            ' Same progress sizing as CreateDiskIEL: the number of forms plus one step for the
            ' header and one final step.
            Dim prgESF As New ProgressBar("Electronic Filing", 0, theData.tblElectronicFiling.Rows.Count + 2, 1)
            prgESF.Show()

            Try
                the4805String = New StringBuilder("")

                'Get Accounting Firm Information to create coeff 14-14
                Dim dr As dsClientData.tblSummaryRow = CType(theData.tblSummary.Rows(0), dsClientData.tblSummaryRow)


                theFileString = New StringBuilder("")

                ' The header goes into the4805String and the per-form records go into
                ' theFileString, which is built by the loop below.
                Call Load4805_Specification(dr)
                prgESF.IncreaseProgress()

                the4805String.Append(vbCrLf)

                'Write F4807C
                For Each F4807Crow As dsClientData.tblElectronicFilingRow In theData.tblElectronicFiling.Rows
                    Call Load4807C_Specification(F4807Crow)
                    prgESF.IncreaseProgress()
                    ' Each detail record ends with CrLf, so the written 4807C file ends with a
                    ' line break.
                    theFileString.Append(vbCrLf)
                Next

                prgESF.IncreaseProgress()

                Dim sw As StreamWriter
                ' The 4805 file is written before the 4807C file. If the second write fails, the
                ' first file stays on disk while the method returns False and sets no e-filed
                ' flags.
                sw = New StreamWriter(Path.Combine(FilePath, strF4805txt), False)
                sw.Write(the4805String.ToString)
                sw.Close()

                sw = New StreamWriter(Path.Combine(FilePath, strF4807Ctxt), False)
                sw.Write(theFileString.ToString)
                sw.Close()
            Catch ex As Exception
                prgESF.Close()
                MyErrorHandler(ex)
                Return False
            End Try

            prgESF.Close()

            'Set the eFiled column to true
            Try
                ' The two adapters get the current time in different forms: a Date together with
                ' EntityID for tblF4807C, and only the string form of the time for tblF4807Cc.
                taF4807C.UpdateEfiledtoTrueState(Date.Now, EntityID)
                taF4807Cc.UpdateEfiledtoTrueState(CStr(Date.Now))
            Catch ex As Exception
                MyErrorHandler(ex)
                Return False
            End Try

            ' The success message appears only after the files exist and both flag updates have
            ' gone through.
            MsgBox("Electronic file creation was successful.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            Return True
        End With
    End Function

    ''' <summary>
    ''' Checks every stored form for the entity field by field and collects one error row per form
    ''' that has at least one problem. If any form fails, it shows the rptImportError report in a
    ''' modal preview and returns False. With no forms, or with all forms valid, it returns True
    ''' without showing anything.
    ''' </summary>
    Function ValidF4807C() As Boolean
        Dim theData As New dsClientData
        Dim Utilities As New VALRENO.Utilities.Functions
        Dim taF4807C As New dsClientDataTableAdapters.tblElectronicFilingTableAdapter
        Dim ErrorString As String = "Y"
        Dim theErrorTable As New dsImport.tblImportErrorDataTable
        ' This adapter reads the same table name the creation methods fill, but through the table
        ' adapter's own query keyed by EntityID. Its rows can therefore differ from the ad-hoc
        ' detail query, for example in the PayeeID<>0 filter.
        taF4807C.Connection = Connection

        taF4807C.Fill(theData.tblElectronicFiling, EntityID)
        ' An entity with no forms counts as valid here. The creation methods report the empty case
        ' themselves.
        If theData.tblElectronicFiling.Rows.Count = 0 Then
            Return True
        End If
        For Each dr As dsClientData.tblElectronicFilingRow In theData.tblElectronicFiling.Rows
            Dim theErrorRow As dsImport.tblImportErrorRow
            theErrorRow = theErrorTable.NewtblImportErrorRow
            Dim totalErrors As Integer

            ' The social security number is copied into every error row, even before any check
            ' runs, so the report can identify the form.
            theErrorRow.SocialSecurityNo = Utilities.IsNull(dr.SocialSecurityNo, "")

            ' The error count is reset for each form. Only whether it ends above zero matters, at
            ' the Rows.Add further down.
            totalErrors = 0
            'Validate data
            If ValidSocialSecurityNo(Utilities.IsNull(dr.SocialSecurityNo, ""), Nothing, Nothing) = False Then
                theErrorRow.SocialSecurityNoFlag = True
                totalErrors += 1
            End If
            If ValidName(Utilities.IsNull(dr.Name, "")) = False Then
                theErrorRow.NameFlag = True
                totalErrors += 1
            End If
            ' Both address lines are checked, the first with the third argument False and the
            ' second with True. A failure on either line sets the single PayeeAddress1Flag and
            ' adds one error.
            If ValidAddress(Utilities.IsNull(dr.Item("PayeeAddress1"), ""), 2, False) = False Or ValidAddress(Utilities.IsNull(dr.Item("PayeeAddress2"), ""), 2, True) = False Then
                theErrorRow.PayeeAddress1Flag = True
                totalErrors += 1
            End If
            If ValidCity(Utilities.IsNull(dr.Item("PayeeCity"), ""), 2) = False Then
                theErrorRow.PayeeCityFlag = True
                totalErrors += 1
            End If
            If ValidState(Utilities.IsNull(dr.Item("PayeeState"), "")) = False Then
                theErrorRow.PayeeStateFlag = True
                totalErrors += 1
            End If
            If ValidZipCode(Utilities.IsNull(dr.Item("PayeeZip"), "")) = False Then
                theErrorRow.PayeeZipCodeFlag = True
                totalErrors += 1
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid1), Nothing) Then
                ' This is reached only when the amount's text parses as a Decimal. A negative
                ' value is flagged but kept as it is. The same pattern repeats for each Paid field
                ' through Paid15C.
                If Decimal.Parse(CStr(dr.Paid1)) < 0 Then
                    theErrorRow.Paid1Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid1Flag = True
                totalErrors += 1
                ' An amount that does not parse is flagged and set to 0 in the local row. This
                ' method never writes theData back, so the stored value is not changed.
                dr.Paid1 = 0
            End If
            ' The form distribution option must be 1, 2 or 3. A null becomes 0 through IsNull and
            ' is flagged. Load4807C_Specification relies on this, because its Select Case appends
            ' nothing for other values.
            If Not (Utilities.IsNull(dr.optFormDist, 0) = 1 Or Utilities.IsNull(dr.optFormDist, 0) = 2 Or Utilities.IsNull(dr.optFormDist, 0) = 3) Then
                theErrorRow.optFormDistFlag = True
                totalErrors += 1
            End If
            ' Same 1 to 3 rule for the plan option, which selects the single character written at
            ' the plan position.
            If Not (Utilities.IsNull(dr.optPlan, 0) = 1 Or Utilities.IsNull(dr.optPlan, 0) = 2 Or Utilities.IsNull(dr.optPlan, 0) = 3) Then
                theErrorRow.optPlanFlag = True
                totalErrors += 1
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid2), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid2)) < 0 Then
                    theErrorRow.Paid2Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid2Flag = True
                totalErrors += 1
                dr.Paid2 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid3), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid3)) < 0 Then
                    theErrorRow.Paid3Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid3Flag = True
                totalErrors += 1
                dr.Paid3 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid4), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid4)) < 0 Then
                    theErrorRow.Paid4Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid4Flag = True
                totalErrors += 1
                dr.Paid4 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid5), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid5)) < 0 Then
                    theErrorRow.Paid5Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid5Flag = True
                totalErrors += 1
                dr.Paid5 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid6), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid6)) < 0 Then
                    theErrorRow.Paid6Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid6Flag = True
                totalErrors += 1
                dr.Paid6 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid7), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid7)) < 0 Then
                    theErrorRow.Paid7Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid7Flag = True
                totalErrors += 1
                dr.Paid7 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid8), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid8)) < 0 Then
                    theErrorRow.Paid8Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid8Flag = True
                totalErrors += 1
                dr.Paid8 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid9), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid9)) < 0 Then
                    theErrorRow.Paid9Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid9Flag = True
                totalErrors += 1
                dr.Paid9 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid10), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid10)) < 0 Then
                    theErrorRow.Paid10Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid10Flag = True
                totalErrors += 1
                dr.Paid10 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid11), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid11)) < 0 Then
                    theErrorRow.Paid11Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid11Flag = True
                totalErrors += 1
                dr.Paid11 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid12), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid12)) < 0 Then
                    theErrorRow.Paid12Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid12Flag = True
                totalErrors += 1
                dr.Paid12 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid13), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid13)) < 0 Then
                    theErrorRow.Paid13Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid13Flag = True
                totalErrors += 1
                dr.Paid13 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid14), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid14)) < 0 Then
                    theErrorRow.Paid14Flag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid14Flag = True
                totalErrors += 1
                dr.Paid14 = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid15A), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid15A)) < 0 Then
                    theErrorRow.Paid15AFlag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid15AFlag = True
                totalErrors += 1
                dr.Paid15A = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid15B), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid15B)) < 0 Then
                    theErrorRow.Paid15BFlag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid15BFlag = True
                totalErrors += 1
                dr.Paid15B = 0
            End If

            'Is Number
            If Decimal.TryParse(CStr(dr.Paid15C), Nothing) Then
                If Decimal.Parse(CStr(dr.Paid15C)) < 0 Then
                    theErrorRow.Paid15CFlag = True
                    totalErrors += 1
                End If
            Else
                theErrorRow.Paid15CFlag = True
                totalErrors += 1
                dr.Paid15C = 0
            End If

            ' A null distribution code is flagged without reaching the Select Case, which would
            ' otherwise compare a DBNull value.
            If Utilities.IsNull(dr.DistributionCode) Then
                theErrorRow.DistributionCodeFlag = True
                totalErrors += 1
            Else
                Select Case dr.DistributionCode
                    ' Only the twelve letters A to L are accepted. Anything else, including an
                    ' empty string, is flagged.
                    Case "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L"
                        'Good do nothing
                    Case Else
                        theErrorRow.DistributionCodeFlag = True
                        totalErrors += 1
                End Select
            End If

            ' An amended form must carry a date that parses, because the 4807C record encodes it
            ' as day, month and two-digit year. For forms that are not amended the date is not
            ' checked. And evaluates both sides even when the first is False.
            If dr.F4807CAmended = True And Date.TryParse(dr.AmendedDate, Nothing) = False Then
                theErrorRow.AmendedDateFlag = True
                totalErrors += 1
            End If

            ' A form with several problems still adds only one row, with several flags set on it.
            If totalErrors > 0 Then theErrorTable.Rows.Add(theErrorRow)
        Next

        'Throw error report if there are any errors
        If theErrorTable.Rows.Count = 0 Then Return True

        'There are errors
        Dim theReport As New rptImportError
        Dim taBasicInfo As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
        taBasicInfo.Connection = Connection
        ' The company name is only the report parameter. A missing name becomes an empty string so
        ' SetParameterValue still gets a String.
        Dim companyName As String = taBasicInfo.GetCompanyName(EntityID)
        If companyName Is Nothing Then companyName = ""

        ' The report is bound to a copy of the collected error rows.
        theReport.SetDataSource(theErrorTable.CopyToDataTable)
        theReport.SetParameterValue(0, companyName)

        ' The preview is modal, so the False result reaches the caller only after the user closes
        ' the report.
        Dim thePreview As New ReportPreview(theReport, "F480.7C")
        thePreview.ShowDialog()

        Return False

    End Function

#Region "4807C"

    ''' <summary>
    ''' Appends one fixed-width detail record for a single form to theFileString. The widths passed
    ''' add up to 2500 characters: a header of identifiers and the filing type, then the company
    ''' block, the payee block, two option letters, the amounts, the distribution code, a long blank
    ''' filler and a six-character amended date at the end.
    ''' </summary>
    Private Sub Load4807C_Specification(ByVal dr As dsClientData.tblElectronicFilingRow)
        With theFileString
            .Append(Utilities.FillBlanks("", 1, " ")) 'Position 1-1
            ' The control number is zero-padded to nine digits. For example, 1234 becomes
            ' "000001234". A value that CInt cannot convert throws to the caller's catch.
            .Append(Format(CInt(dr.ControlNumber), "000000000")) 'Position 2-10
            .Append(Utilities.FillBlanks("", 2, " ")) 'Position 11-12
            .Append("Y")            'Position 13-13
            .Append("1")            'Position 14-14

            ' The total includes all nineteen Paid fields, Paid15D and Paid15E among them. It is
            ' used only to choose the record type letter.
            Dim totalPaid As Decimal = dr.Paid1 + dr.Paid2 + dr.Paid3 + dr.Paid4 + dr.Paid5 + dr.Paid6 + dr.Paid7 + dr.Paid8 + dr.Paid9 + dr.Paid10 + dr.Paid11 + dr.Paid12 + dr.Paid13 + dr.Paid14 + dr.Paid15A + dr.Paid15B + dr.Paid15C + dr.Paid15D + dr.Paid15E

            ' A zero total takes precedence over the amended flag. An amended form with no amounts
            ' is still written with "X", not "A".
            If totalPaid = 0 Then
                .Append("X")        'Position 15-15
            ElseIf dr.F4807CAmended = True Then
                .Append("A")        'Position 15-15
            Else
                .Append("O")        'Position 15-15
            End If

            .Append(Utilities.FillBlanks("", 2, " "))            'Position 16-17
            .Append(Utilities.FillBlanks(dr.CompanyTaxYear.ToString(), 4, " "))               'Position 18-21
            .Append(Utilities.FillBlanks("", 8, " "))       'Position 22-29
            .Append(Utilities.FillBlanks("", 2, " "))       'Position 30-31
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " "))       'Position 32-40
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " "))       'Position 41-70
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " "))     'Position 71-105
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " "))     'Position 106-140
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " ")) 'Position 141-152
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " ")) 'Position 153-153
            ' Zip codes are padded with "0" rather than spaces, unlike the text fields around
            ' them.
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0"))  'Position 156-164
            .Append(Utilities.FillBlanks("", 2, " "))       'Position 165-166
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.SocialSecurityNo), 9, " "))       'Position 167-175
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.BankAcctNumber), 20, " "))       'Position 176-195
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Name), 30, " "))       'Position 196-225
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress1), 35, " "))     'Position 226-260
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeAddress2), 35, " "))     'Position 261-295
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeCity), 13, " ")) 'Position 296-307
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PayeeState), 2, " ")) 'Position 308-309
            .Append(Utilities.FillBlanks(dr.PayeeZip, 9, "0"))  'Position 310-318
            .Append(Utilities.FillBlanks("", 1, " "))       'Position 319-319
            ' ValidF4807C only allows 1, 2 or 3 here, so exactly one letter is written. 1 gives
            ' "L", 2 gives "P" and 3 gives "A".
            Select Case dr.optFormDist
                Case 1
                    .Append("L")                'Position 320-320
                Case 2
                    .Append("P")                'Position 320-320
                Case 3
                    .Append("A")                'Position 320-320
            End Select
            ' As with the distribution option, validation guarantees one of three letters: 1 gives
            ' "G", 2 gives "P" and 3 gives "N".
            Select Case dr.optPlan
                Case 1
                    .Append("G")            'Position 321-321
                Case 2
                    .Append("P")        'Position 321-321
                Case 3
                    .Append("N")
            End Select
            ' The amounts are written in layout order, not numeric order. Paid8, Paid9 and Paid10
            ' follow Paid5, Paid14 comes before Paid13, and Paid7, Paid11, Paid15D and Paid6 come
            ' later, after the distribution code. Each amount takes a 12-character field filled
            ' with "0".
            .Append(Utilities.FillCurrency(dr.Paid1, 12, "0", False))  'Position 322-333
            .Append(Utilities.FillCurrency(dr.Paid2, 12, "0", False))  'Position 334-345
            .Append(Utilities.FillCurrency(dr.Paid3, 12, "0", False))  'Position 346-357
            .Append(Utilities.FillCurrency(dr.Paid4, 12, "0", False))  'Position 358-369
            .Append(Utilities.FillCurrency(dr.Paid5, 12, "0", False))  'Position 370-381
            .Append(Utilities.FillCurrency(dr.Paid8, 12, "0", False))  'Position 382-393
            .Append(Utilities.FillCurrency(dr.Paid9, 12, "0", False))  'Position 394-405
            .Append(Utilities.FillCurrency(dr.Paid10, 12, "0", False))  'Position 406-417
            .Append(Utilities.FillCurrency(dr.Paid12, 12, "0", False))  'Position 418-429
            .Append(Utilities.FillCurrency(dr.Paid14, 12, "0", False))  'Position 430-441
            .Append(Utilities.FillCurrency(dr.Paid13, 12, "0", False))  'Position 442-453
            ' Two 12-character fields are left blank between the first eleven amounts and the
            ' Paid15 group.
            .Append(Utilities.FillBlanks("", 12, " ")) 'Position 454-465
            .Append(Utilities.FillBlanks("", 12, " ")) 'Position 466-477
            .Append(Utilities.FillCurrency(dr.Paid15A, 12, "0", False))  'Position 478-489
            .Append(Utilities.FillCurrency(dr.Paid15B, 12, "0", False))  'Position 490-501
            .Append(Utilities.FillCurrency(dr.Paid15C, 12, "0", False))  'Position 502-513
            .Append(Utilities.FillCurrency(dr.Paid15E, 12, "0", False))  'Position 514-525
            ' The distribution code takes a single character and was already restricted to A–L
            ' during validation.
            .Append(Utilities.FillBlanks(dr.DistributionCode, 1, " "))  'Position 527-527
            .Append(Utilities.FillCurrency(dr.Paid7, 12, "0", False))  'Position 528-539
            .Append(Utilities.FillCurrency(dr.Paid11, 12, "0", False))  'Position 540-551
            .Append(Utilities.FillCurrency(dr.Paid15D, 12, "0", False))  'Position 552-563
            .Append(Utilities.FillCurrency(dr.Paid6, 12, "0", False))  'Position 564-575
            ' The filler keeps the amended date in the last six characters of the 2500-character
            ' record.
            .Append(Utilities.FillBlanks("", 1919, " "))   'Position 576-2494
            If dr.F4807CAmended = True And Date.TryParse(dr.AmendedDate, Nothing) = True Then
                ' The date is written as a two-digit day, a two-digit month and the last two
                ' digits of the year. For example, day 5 and month 3 give "05" and "03", followed
                ' by the two year digits.
                .Append(Format(Date.Parse(dr.AmendedDate).Day, "00") & Format(Date.Parse(dr.AmendedDate).Month, "00") & Date.Parse(dr.AmendedDate).Year.ToString.Substring(2, 2))
            Else
                ' Forms that are not amended, or whose date does not parse, get six zeros instead.
                .Append(Utilities.FillCurrency(0, 6, "0", False)) 'Position 2495-2500
            End If
        End With
    End Sub

    ''' <summary>
    ''' Appends the single 4805 summary record for the entity to the4805String. It uses the totals
    ''' and company fields from the summary row, along with an amended count read from tblF4807Cc.
    ''' The widths passed here also add up to 2500 characters.
    ''' </summary>
    Private Sub Load4805_Specification(ByVal dr As dsClientData.tblSummaryRow)
        ' The adapter is used only for GetAmendedCount, on the same connection as the rest of the
        ' class.
        Dim ta As New dsClientDataTableAdapters.tblF4807CcTableAdapter
        ta.Connection = Connection

        'Get the number of 5-st returns
        Dim totalST5 As Decimal = dr.Paid11
        ' Paid11 is written as its own total, while Paid4 through Paid8 are added into one credit
        ' total. For example, summed Paid4 of 100 and Paid5 of 50, with the others 0, give 150.
        Dim totalCredit As Decimal = dr.Paid4 + dr.Paid5 + dr.Paid6 + dr.Paid7 + dr.Paid8

        With the4805String
            .Append(" ") 'Position 1-1
            ' The control number slot in the summary record is always nine zeros.
            .Append("000000000") 'Position 2-10
            ' Only IEL hosts write "II" in the two characters after the zeros. Every other host
            ' writes two blanks.
            Select Case MyHostType
                Case ReturnType.IEL
                    .Append("II")           'Position 11-12
                Case Else
                    .Append(Utilities.FillBlanks("", 2, " ")) 'Position 11-12
            End Select
            .Append("Y")            'Position 13-13
            .Append("2")            'Position 14-14
            ' A null count and a zero count both produce "O". Only a positive count of amended
            ' forms marks the summary as "A".
            Dim amendedCount As Integer? = ta.GetAmendedCount(EntityID)
            If amendedCount.HasValue Then
                If amendedCount.Value > 0 Then
                    .Append("A")        'Position 15-15
                Else
                    .Append("O")        'Position 15-15
                End If
            Else
                .Append("O")        'Position 15-15
            End If
            .Append(Utilities.FillBlanks("", 2, " "))            'Position 16-17
            ' Unlike the detail record, the tax year is passed without ToString.
            .Append(Utilities.FillBlanks(dr.CompanyTaxYear, 4, " "))               'Position 18-21
            ' This blank is only two characters wide, so the ID and everything after it sit two
            ' characters earlier than in the detail record.
            .Append(Utilities.FillBlanks("", 2, " "))       'Position 22-29
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " "))       'Position 30-38
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 30, " "))       'Position 39-68
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress1), 35, " "))     'Position 69-103
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalAddress2), 35, " "))     'Position 104-138
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalCity), 13, " ")) 'Position 139-150
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyPostalState), 2, " ")) 'Position 151-152
            .Append(Utilities.FillBlanks(dr.CompanyPostalZip, 9, "0"))  'Position 153-161
            .Append(Utilities.FillBlanks("", 2, " "))            'Position 162-163
            ' The form count is zero-padded to ten digits. For example, 37 becomes "0000000037".
            .Append(Format(dr.FormCount, "0000000000"))      'Position 164-173
            ' Both totals are written as 15-character currency fields filled with "0".
            .Append(Utilities.FillCurrency(totalCredit, 15, "0", False))  'Position 174-188

            .Append(Utilities.FillCurrency(totalST5, 15, "0", False))  'Position 189-203
            ' The business type code is mapped to one letter: 1 gives "I", 2 or 3 give "C", 4 or 5
            ' give "P", 6 gives "T", and any other value, including 0, gives "O".
            Select Case dr.CompanyTypeofBusiness
                Case 1
                    .Append("I")        'Position 204-204
                Case 2, 3
                    .Append("C")        'Position 204-204
                Case 4, 5
                    .Append("P")        'Position 204-204
                Case 6
                    .Append("T")        'Position 204-204
                Case Else
                    .Append("O")        'Position 204-204
            End Select
            ' The filler brings the summary record to the same 2500-character length as each
            ' detail record.
            .Append(Utilities.FillBlanks("", 2301, " "))            'Position 205-2505
        End With
    End Sub

#End Region

End Class
