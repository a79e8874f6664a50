' Builds a fixed-width W-2 / F499R-2 electronic filing text for one entity, then either writes it
' to a file the user picks or hands it back as a string. Both public paths run the same sequence.
' ValidateW2 checks the W-2 rows and can stop the run, then ControlNumbers assigns control
' numbers, and the report, basic-info and summary tables are filled over the shared Connection.
' Next, the LoadW2*_Specification methods append records to the shared theFileString buffer in the
' order RA, RE, RW/RO/RS for each employee, RT, RU, RV, RF. Only after every record is built are
' the W-2 rows stamped as e-filed.
Option Explicit On
Option Infer Off

Imports VALRENO.Utilities
Imports System.IO
Imports System.Text
Imports System.Data.OleDb

Public Class ElectronicFiling
    ''' <summary>
    ''' Kept as Object because the constructor accepts three different host return types; it is
    ''' passed unchanged to ControlNumbers when numbers are assigned.
    ''' </summary>
    Private TaxReturn As Object
    ''' <summary>
    ''' Taken from the host return in the constructor. Every table adapter and ad hoc OleDb adapter
    ''' in the class is pointed at it, so all reads and the e-filed update go through this one
    ''' connection.
    ''' </summary>
    Private Connection As OleDbConnection
    ''' <summary>
    ''' Entity key that filters the W-2 query, the basic-info and summary fills, the company-name
    ''' lookup and the e-filed update; it is set once in the constructor.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' Starts True and can only become False in the constructor's last branch; it is read only by
    ''' GetTextLanguage, which picks the text of the validation message.
    ''' </summary>
    Private ENGLanguage As Boolean = True
    ''' <summary>
    ''' Output buffer shared by all record builders. Each run replaces it with a new StringBuilder,
    ''' so the Load methods must only be called after GetDiskString or CreateDisk has created it,
    ''' and no run carries text over from an earlier one.
    ''' </summary>
    Private theFileString As StringBuilder
    ''' <summary>
    ''' Helper instance supplying FillBlanks, FillCurrency, CleanString and IsNull; every record
    ''' field is built through it with an explicit width and fill character.
    ''' </summary>
    Private Utilities As New Functions

    ''' <summary>
    ''' Set by CreateHACDisk, CreateSSADisk or GetDiskString before a run; within this class it is
    ''' read only when CreateDisk composes the output file name.
    ''' </summary>
    Private theDestination As W2EFileDestination

    ''' <summary>
    ''' The two targets a run can be built for. Both produce the same record layout here;
    ''' SocialSecurityAdministration only adds an _SSA suffix to the file name.
    ''' </summary>
    Public Enum W2EFileDestination
        SocialSecurityAdministration
        DeptOfTheTreasury
    End Enum

    ''' <summary>
    ''' Pulls the connection and entity id out of the host return according to
    ''' modUtilities.MyHostType: ANNUAL casts to AnnualTaxReturn, PARENT to PayrollTaxReturn, and
    ''' any other host type to IELTaxReturn. The CType casts throw if the object passed does not
    ''' match the running host type, so callers must pass the return that belongs to the current
    ''' host.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)
        TaxReturn = theTaxReturn

        If modUtilities.MyHostType = modUtilities.ReturnType.ANNUAL Then
            Dim tmpTaxReturn As AnnualTaxReturn = CType(theTaxReturn, AnnualTaxReturn)
            Connection = tmpTaxReturn.FileConnection
            EntityID = tmpTaxReturn.EntityID
        ElseIf modUtilities.MyHostType = modUtilities.ReturnType.PARENT Then
            Dim tmpTaxReturn As PayrollTaxReturn = CType(theTaxReturn, PayrollTaxReturn)
            Connection = tmpTaxReturn.FileConnection
            EntityID = tmpTaxReturn.EntityID
        Else
            Dim tmpTaxReturn As IELTaxReturn = CType(theTaxReturn, IELTaxReturn)
            Connection = tmpTaxReturn.FileConnection
            EntityID = tmpTaxReturn.EntityID

            ' Only this last branch follows the UI culture, and any English culture ("en", "en-US")
            ' counts as English. The other host types always keep English.
            ENGLanguage = CType(IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False), Boolean)
        End If
    End Sub
    ''' <summary>
    ''' Returns the English text when ENGLanguage is True and the Spanish text otherwise; for ANNUAL
    ''' and PARENT hosts the English text is always chosen.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then Return parEnglishText
        Return parSpanishText
    End Function

    ''' <summary>
    ''' Runs CreateDisk for DeptOfTheTreasury, which names the file W2Report.txt; the result is True
    ''' only when the file was written and the rows were marked.
    ''' </summary>
    Public Function CreateHACDisk() As Boolean
        theDestination = W2EFileDestination.DeptOfTheTreasury
        Return CreateDisk()
    End Function
    ''' <summary>
    ''' Same run as CreateHACDisk but the file is named W2Report_SSA.txt. The destination must be
    ''' set before the call because CreateDisk reads it when it composes the path.
    ''' </summary>
    Public Function CreateSSADisk() As Boolean
        theDestination = W2EFileDestination.SocialSecurityAdministration
        Return CreateDisk()
    End Function

    ''' <summary>
    ''' Runs the same pipeline as CreateDisk but without the demo check, confirmation, folder dialog
    ''' or file write, and hands back the built text. Rows are still stamped as e-filed, so calling
    ''' it has the same database effect as writing a file. A failure in validation, numbering,
    ''' loading or building ends the method early after a message or MyErrorHandler.
    ''' </summary>
    Public Function GetDiskString(ByVal Destination As W2EFileDestination) As String
        theDestination = Destination
        ' Validation comes first so that a set with errors never gets control numbers or an
        ' e-filed stamp; ValidateW2 shows its own error report before returning False.
        If Not ValidateW2() Then Return False
        Dim theControlNumbers As New ControlNumbers(TaxReturn)
        ' Control numbers must exist before the query below runs, because the RS record writes
        ' F499R2W2ControlNumber from the rows it returns.
        If Not theControlNumbers.AssignControlNumbers() Then Return False

        Dim tblRptF499R2W2Adapter As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
        Dim tblBasicInfoAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
        Dim tblSumF499R2W2Adapter As New dsClientDataTableAdapters.tblSumF499R2W2TableAdapter
        Dim tblF499R2W2Adapter As New dsClientDataTableAdapters.tblF499R2W2TableAdapter
        tblRptF499R2W2Adapter.Connection = Connection
        tblBasicInfoAdapter.Connection = Connection
        tblSumF499R2W2Adapter.Connection = Connection
        tblF499R2W2Adapter.Connection = Connection


        ' One row per W-2, joined with its employee and the entity's basic info. The RIGHT JOIN
        ' keeps W-2 rows whose employee has no matching payroll group. LastName joins the two
        ' surnames with a space, e.g. "Rivera" and "Ortiz" give "Rivera Ortiz", and Total adds
        ' wages, commissions, allowances and tips. The ORDER BY text comes from GetSortSettings,
        ' so employee records appear in the order stored in tblSortSettings.
        Dim MyDA As New OleDbDataAdapter("SELECT tblF499R2W2.F499R2W2ID, tblF499R2W2.EntityID, " & _
                                   "tblF499R2W2.F499R2W2ControlNumber, " & _
                                   "tblF499R2W2.F499R2W2EmployeeID, " & _
                                   "tblF499R2W2.F499R2W2DatePenStart, " & _
                                   "tblF499R2W2.F499R2W2CostPensionAnnuity, " & _
                                   "tblF499R2W2.F499R2W2Wages, " & _
                                   "tblF499R2W2.F499R2W2Commissions, " & _
                                   "tblF499R2W2.F499R2W2HealthCoverage, " & _
                                   "tblF499R2W2.F499R2W2Contributions, " & _
                                   "tblF499R2W2.F499R2W2SaveDuplicate, " & _
                                   "tblF499R2W2.F499R2W2Allowances, " & _
                                   "tblF499R2W2.F499R2W2Tips, " & _
                                   "tblF499R2W2.F499R2W2ReimbursedExpenses, " & _
                                   "tblF499R2W2.F499R2W2TaxWithheld, " & _
                                   "tblF499R2W2.F499R2W2RetirementFund, " & _
                                   "tblF499R2W2.F499R2W2ContCODAPlans, " & _
                                   "tblF499R2W2.F499R2W2SocSecWages, " & _
                                   "tblF499R2W2.F499R2W2SocSecTaxWithheld, " & _
                                   "tblF499R2W2.F499R2W2MedWagesTips, " & _
                                   "tblF499R2W2.F499R2W2SocSecTips, " & _
                                   "tblF499R2W2.F499R2W2UncSocSecTaxTips, " & _
                                   "tblF499R2W2.F499R2W2UncMedTaxTips, " & _
                                   "tblF499R2W2.F499R2W2SalActNO324, " & _
                                   "tblF499R2W2.ImportID, " & _
                                   "tblF499R2W2.GroupCode, " & _
                                   "tblF499R2W2.Efiled, " & _
                                   "tblF499R2W2.EfiledDate, " & _
                                   "tblF499R2W2.EfiledTime, " & _
                                   "tblF499R2W2.F499R2W2MedTaxWithheld, " & _
                                   "tblEmployees.PayrollGroupID, " & _
                                   "tblEmployees.IsActive, " & _
                                   "tblEmployees.SocialSecurityNo, " & _
                                   "tblEmployees.EmployeeNumber, " & _
                                   "tblEmployees.FirstName, " & _
                                   "tblEmployees.MiddleName, " & _
                                   "tblEmployees.LastFather, " & _
                                   "tblEmployees.LastMother, " & _
                                   "tblEmployees.Address1, " & _
                                   "tblEmployees.Address2, " & _
                                   "tblEmployees.City, " & _
                                   "tblEmployees.State, " & _
                                   "tblEmployees.ZipCode, " & _
                                   "tblPayrollGroups.PayrollGroupName, " & _
                                   "tblBasicInfo.CompanyName, " & _
                                   "tblBasicInfo.CompanyIDNumber, " & _
                                   "tblBasicInfo.EmployerAccountNum, " & _
                                   "tblBasicInfo.PostalAddress1, " & _
                                   "tblBasicInfo.PostalAddress2, " & _
                                   "tblBasicInfo.PostalCity, " & _
                                   "tblBasicInfo.PostalState, " & _
                                   "tblBasicInfo.PostalZipCode, " & _
                                   "tblEmployees.LastFather & ' ' & tblEmployees.LastMother AS LastName, " & _
                                   "tblF499R2W2.F499R2W2Wages+tblF499R2W2.F499R2W2Commissions+tblF499R2W2.F499R2W2Allowances+tblF499R2W2.F499R2W2Tips AS Total, " & _
                                   "tblBasicInfo.OperClosingDate " & _
                                   "FROM tblPayrollGroups RIGHT JOIN ((tblF499R2W2 INNER JOIN tblEmployees ON tblF499R2W2.F499R2W2EmployeeID = tblEmployees.EmployeeID) INNER JOIN tblBasicInfo ON tblF499R2W2.EntityID = tblBasicInfo.EntityID) ON tblPayrollGroups.PayrollGroupID = tblEmployees.PayrollGroupID " & _
                                   "WHERE tblF499R2W2.[EntityID]=" & Me.EntityID & " " & _
                                   "ORDER BY " & GetSortSettings() & ";", Connection)
        Dim MyCmd As New OleDbCommand

        Dim theClientData As New dsClientData
        'fill the datasets
        Try
            ' A failure in any of the three fills ends the run before a progress window is shown
            ' or any text is built.
            MyDA.Fill(theClientData.tblRptF499R2W2)
            tblBasicInfoAdapter.Fill(theClientData.tblBasicInfo, EntityID)
            tblSumF499R2W2Adapter.Fill(theClientData.tblSumF499R2W2, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try
        ' With no W-2 rows there is nothing to file, so the run stops here, before any records are
        ' built or any row is stamped as e-filed.
        If theClientData.tblRptF499R2W2.Rows.Count = 0 Then
            MsgBox("You don't have any W2 forms created!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If


        ' The maximum matches the IncreaseProgress calls below: three per W-2 (RW, RO, RS) plus
        ' six fixed records (RA, RE, RT, RU, RV, RF). For 10 W-2 rows the bar runs from 0 to 36.
        Dim newProgressBar As New ProgressBar("Electronic Filing", 0, theClientData.tblRptF499R2W2.Rows.Count * 3 + 6, 1)
        newProgressBar.Show()

        Try
            ' RA and RE come from row 0 of tblBasicInfo, and RT, RU and RF from row 0 of
            ' tblSumF499R2W2. If either table came back empty, the Rows.Item(0) access throws and
            ' the catch below closes the progress bar and reports the error.
            theFileString = New StringBuilder("")
            'Now on to the specification
            'RA record
            LoadW2RA_Specification(CType(theClientData.tblBasicInfo.Rows.Item(0), dsClientData.tblBasicInfoRow))
            newProgressBar.IncreaseProgress()
            ' AppendLine after each record puts every record on its own line; the record builders
            ' themselves never add line breaks.
            theFileString.AppendLine()
            'RE record
            LoadW2RE_Specification(CType(theClientData.tblBasicInfo.Rows.Item(0), dsClientData.tblBasicInfoRow))
            newProgressBar.IncreaseProgress()
            theFileString.AppendLine()
            ' Each employee contributes three consecutive records in a fixed order, RW then RO
            ' then RS, all from the same joined row, so the records for one W-2 stay together in
            ' the query's sort order.
            For Each dr As dsClientData.tblRptF499R2W2Row In theClientData.tblRptF499R2W2.Rows
                'RW record
                LoadW2RW_Specification(dr)
                newProgressBar.IncreaseProgress()
                theFileString.AppendLine()
                'RO Record
                LoadW2RO_Specification(dr)
                newProgressBar.IncreaseProgress()
                theFileString.AppendLine()
                'RS Record
                LoadW2RS_Specification(dr)
                newProgressBar.IncreaseProgress()
                theFileString.AppendLine()
            Next
            'RT Record
            LoadW2RT_Specification(CType(theClientData.tblSumF499R2W2.Rows.Item(0), dsClientData.tblSumF499R2W2Row))
            newProgressBar.IncreaseProgress()
            theFileString.AppendLine()
            'RU Record
            LoadW2RU_Specification(CType(theClientData.tblSumF499R2W2.Rows.Item(0), dsClientData.tblSumF499R2W2Row))
            newProgressBar.IncreaseProgress()
            theFileString.AppendLine()
            'RV record
            LoadW2RV_Specification(CType(theClientData.tblBasicInfo.Rows.Item(0), dsClientData.tblBasicInfoRow), CType(theClientData.tblSumF499R2W2.Rows.Item(0), dsClientData.tblSumF499R2W2Row))
            newProgressBar.IncreaseProgress()
            theFileString.AppendLine()
            'RF Record
            LoadW2RF_Specification(CType(theClientData.tblSumF499R2W2.Rows.Item(0), dsClientData.tblSumF499R2W2Row))
            ' RF is the last record and no line break follows it, so the text ends right after the
            ' RF record.
            newProgressBar.IncreaseProgress()


            newProgressBar.Close()
            Try
                ' Stamps the entity's W-2 rows with the current date and time only after all
                ' records were built; if the stamp fails, the built text is not returned and the
                ' error is reported.
                tblF499R2W2Adapter.UpdateEfiledtoTrueState(DateTime.Now, EntityID)
            Catch ex As Exception
                MyErrorHandler(ex)
                Return False
            End Try

            Return theFileString.ToString()

        Catch ex As Exception
            newProgressBar.Close()
            MyErrorHandler(ex)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Interactive path behind both disk entry points. It refuses in demo mode, asks for
    ''' confirmation, validates, lets the user pick a folder, then builds the records, writes them
    ''' to W2Report.txt or W2Report_SSA.txt and stamps the rows as e-filed. It returns True only
    ''' after both the write and the stamp succeed.
    ''' </summary>
    Private Function CreateDisk() As Boolean
        If MyIsDemo Then
            MsgBox("This feature is not available in DEMO version.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If

        ' Answering No ends the run before any validation or database access.
        If MsgBox("Are you sure you want to create the Electronic Filing?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.No Then Return False

        ' Validation happens before the folder dialog, so the user is not asked for a location
        ' when the data cannot be filed.
        If Not ValidateW2() Then Return False

        'Get the directory
        Dim XPFolderBrowser As New FolderBrowserDialog
        ' Cancelling the dialog ends the run after validation but before control numbers are
        ' assigned.
        If XPFolderBrowser.ShowDialog() = DialogResult.Cancel Then Return False

        ' For example, choosing a folder named Filings gives Filings\W2Report_SSA.txt for the SSA
        ' destination and Filings\W2Report.txt for the Treasury destination.
        Dim theW2File As String = Path.Combine(XPFolderBrowser.SelectedPath, "W2Report")
        If theDestination = W2EFileDestination.SocialSecurityAdministration Then
            theW2File = theW2File & "_SSA"
        End If
        theW2File = theW2File & ".txt"

        ' Only the target file path is checked and, on Yes, deleted; other files in the folder are
        ' not touched by this code. Answering No ends the run with nothing changed.
        If File.Exists(theW2File) Then
            If MsgBox(String.Format("Payroll Returns has detected files on {0}. If you proceed all files on {0} will be DELETED. Do you want to continue?", Path.GetDirectoryName(theW2File)), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                Try
                    ' A failed delete is swallowed. The StreamWriter below opens the same path
                    ' with append set to False, so the file is overwritten anyway, or the write
                    ' itself raises the error.
                    File.Delete(theW2File)
                Catch ex As Exception
                End Try
            Else
                Return False
            End If
        End If

        'first set the control numbers for all of the W2s
        Dim theControlNumbers As New ControlNumbers(TaxReturn)
        ' Numbers are assigned after the folder is chosen and before the query, so the RS records
        ' pick up the new control numbers.
        If Not theControlNumbers.AssignControlNumbers() Then Return False

        Dim tblRptF499R2W2Adapter As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
        Dim tblBasicInfoAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
        Dim tblSumF499R2W2Adapter As New dsClientDataTableAdapters.tblSumF499R2W2TableAdapter
        Dim tblF499R2W2Adapter As New dsClientDataTableAdapters.tblF499R2W2TableAdapter
        tblRptF499R2W2Adapter.Connection = Connection
        tblBasicInfoAdapter.Connection = Connection
        tblSumF499R2W2Adapter.Connection = Connection
        tblF499R2W2Adapter.Connection = Connection


        Dim MyDA As New OleDbDataAdapter("SELECT tblF499R2W2.F499R2W2ID, tblF499R2W2.EntityID, " & _
                                   "tblF499R2W2.F499R2W2ControlNumber, " & _
                                   "tblF499R2W2.F499R2W2EmployeeID, " & _
                                   "tblF499R2W2.F499R2W2DatePenStart, " & _
                                   "tblF499R2W2.F499R2W2CostPensionAnnuity, " & _
                                   "tblF499R2W2.F499R2W2Wages, " & _
                                   "tblF499R2W2.F499R2W2Commissions, " & _
                                   "tblF499R2W2.F499R2W2HealthCoverage, " & _
                                   "tblF499R2W2.F499R2W2Contributions, " & _
                                   "tblF499R2W2.F499R2W2SaveDuplicate, " & _
                                   "tblF499R2W2.F499R2W2Allowances, " & _
                                   "tblF499R2W2.F499R2W2Tips, " & _
                                   "tblF499R2W2.F499R2W2ReimbursedExpenses, " & _
                                   "tblF499R2W2.F499R2W2TaxWithheld, " & _
                                   "tblF499R2W2.F499R2W2RetirementFund, " & _
                                   "tblF499R2W2.F499R2W2ContCODAPlans, " & _
                                   "tblF499R2W2.F499R2W2SocSecWages, " & _
                                   "tblF499R2W2.F499R2W2SocSecTaxWithheld, " & _
                                   "tblF499R2W2.F499R2W2MedWagesTips, " & _
                                   "tblF499R2W2.F499R2W2SocSecTips, " & _
                                   "tblF499R2W2.F499R2W2UncSocSecTaxTips, " & _
                                   "tblF499R2W2.F499R2W2UncMedTaxTips, " & _
                                   "tblF499R2W2.F499R2W2SalActNO324, " & _
                                   "tblF499R2W2.ImportID, " & _
                                   "tblF499R2W2.GroupCode, " & _
                                   "tblF499R2W2.Efiled, " & _
                                   "tblF499R2W2.EfiledDate, " & _
                                   "tblF499R2W2.EfiledTime, " & _
                                   "tblF499R2W2.F499R2W2MedTaxWithheld, " & _
                                   "tblEmployees.PayrollGroupID, " & _
                                   "tblEmployees.IsActive, " & _
                                   "tblEmployees.SocialSecurityNo, " & _
                                   "tblEmployees.EmployeeNumber, " & _
                                   "tblEmployees.FirstName, " & _
                                   "tblEmployees.MiddleName, " & _
                                   "tblEmployees.LastFather, " & _
                                   "tblEmployees.LastMother, " & _
                                   "tblEmployees.Address1, " & _
                                   "tblEmployees.Address2, " & _
                                   "tblEmployees.City, " & _
                                   "tblEmployees.State, " & _
                                   "tblEmployees.ZipCode, " & _
                                   "tblPayrollGroups.PayrollGroupName, " & _
                                   "tblBasicInfo.CompanyName, " & _
                                   "tblBasicInfo.CompanyIDNumber, " & _
                                   "tblBasicInfo.EmployerAccountNum, " & _
                                   "tblBasicInfo.PostalAddress1, " & _
                                   "tblBasicInfo.PostalAddress2, " & _
                                   "tblBasicInfo.PostalCity, " & _
                                   "tblBasicInfo.PostalState, " & _
                                   "tblBasicInfo.PostalZipCode, " & _
                                   "tblEmployees.LastFather & ' ' & tblEmployees.LastMother AS LastName, " & _
                                   "tblF499R2W2.F499R2W2Wages+tblF499R2W2.F499R2W2Commissions+tblF499R2W2.F499R2W2Allowances+tblF499R2W2.F499R2W2Tips AS Total, " & _
                                   "tblBasicInfo.OperClosingDate " & _
                                   "FROM tblPayrollGroups RIGHT JOIN ((tblF499R2W2 INNER JOIN tblEmployees ON tblF499R2W2.F499R2W2EmployeeID = tblEmployees.EmployeeID) INNER JOIN tblBasicInfo ON tblF499R2W2.EntityID = tblBasicInfo.EntityID) ON tblPayrollGroups.PayrollGroupID = tblEmployees.PayrollGroupID " & _
                                   "WHERE tblF499R2W2.[EntityID]=" & Me.EntityID & " " & _
                                   "ORDER BY " & GetSortSettings() & ";", Connection)
        Dim MyCmd As New OleDbCommand

        Dim theClientData As New dsClientData
        'fill the datasets
        Try
            ' Same three fills as in GetDiskString; any failure ends the run before the file is
            ' created.
            MyDA.Fill(theClientData.tblRptF499R2W2)
            tblBasicInfoAdapter.Fill(theClientData.tblBasicInfo, EntityID)
            tblSumF499R2W2Adapter.Fill(theClientData.tblSumF499R2W2, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try
        If theClientData.tblRptF499R2W2.Rows.Count = 0 Then
            MsgBox("You don't have any W2 forms created!", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Return False
        End If


        ' Same count as in GetDiskString: three steps per W-2 plus six fixed records, e.g. 25 W-2
        ' rows give a maximum of 81.
        Dim newProgressBar As New ProgressBar("Electronic Filing", 0, theClientData.tblRptF499R2W2.Rows.Count * 3 + 6, 1)
        newProgressBar.Show()

        Try
            ' Records are appended in filing order: RA, RE, each employee's RW/RO/RS, then RT, RU,
            ' RV and RF, with line breaks between them but none after RF.
            theFileString = New StringBuilder("")
            'Now on to the specification
            'RA record
            LoadW2RA_Specification(CType(theClientData.tblBasicInfo.Rows.Item(0), dsClientData.tblBasicInfoRow))
            newProgressBar.IncreaseProgress()
            theFileString.AppendLine()
            'RE record
            LoadW2RE_Specification(CType(theClientData.tblBasicInfo.Rows.Item(0), dsClientData.tblBasicInfoRow))
            newProgressBar.IncreaseProgress()
            theFileString.AppendLine()
            For Each dr As dsClientData.tblRptF499R2W2Row In theClientData.tblRptF499R2W2.Rows
                'RW record
                LoadW2RW_Specification(dr)
                newProgressBar.IncreaseProgress()
                theFileString.AppendLine()
                'RO Record
                LoadW2RO_Specification(dr)
                newProgressBar.IncreaseProgress()
                theFileString.AppendLine()
                'RS Record
                LoadW2RS_Specification(dr)
                newProgressBar.IncreaseProgress()
                theFileString.AppendLine()
            Next
            'RT Record
            LoadW2RT_Specification(CType(theClientData.tblSumF499R2W2.Rows.Item(0), dsClientData.tblSumF499R2W2Row))
            newProgressBar.IncreaseProgress()
            theFileString.AppendLine()
            'RU Record
            LoadW2RU_Specification(CType(theClientData.tblSumF499R2W2.Rows.Item(0), dsClientData.tblSumF499R2W2Row))
            newProgressBar.IncreaseProgress()
            theFileString.AppendLine()
            'RV record
            LoadW2RV_Specification(CType(theClientData.tblBasicInfo.Rows.Item(0), dsClientData.tblBasicInfoRow), CType(theClientData.tblSumF499R2W2.Rows.Item(0), dsClientData.tblSumF499R2W2Row))
            newProgressBar.IncreaseProgress()
            theFileString.AppendLine()
            'RF Record
            LoadW2RF_Specification(CType(theClientData.tblSumF499R2W2.Rows.Item(0), dsClientData.tblSumF499R2W2Row))
            newProgressBar.IncreaseProgress()

            'create a file for us, and write to it.
            Dim newStreamWriter As New StreamWriter(theW2File, False)
            ' The whole text is written in one call only after every record was built, so a
            ' failure while building means nothing is written by this run.
            newStreamWriter.Write(theFileString.ToString)
            newStreamWriter.Close()

        Catch ex As Exception
            newProgressBar.Close()
            MyErrorHandler(ex)
            Return False
        End Try

        newProgressBar.Close()
        Try
            ' Runs after the file is closed. If this update fails, the file is already on disk,
            ' but the method returns False and shows no success message.
            tblF499R2W2Adapter.UpdateEfiledtoTrueState(DateTime.Now, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return False
        End Try

        MsgBox("Electronic file creation was successful.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        Return True
    End Function
    ''' <summary>
    ''' Writes the RA record from the entity's basic info. The widths passed add up to 512
    ''' characters, the same total as every other record builder, provided the resubmission
    ''' indicator renders as one character. Company name, address and contact fields go through
    ''' CleanString before padding; CompanyIDNumber is padded without it.
    ''' </summary>
    Private Sub LoadW2RA_Specification(ByVal dr As dsClientData.tblBasicInfoRow)
        With Me.theFileString
            'now for the meat, I will do it line by line, not attempting procedure. (just to ease up the reading)
            'Starting to fill the blanks
            .Append("RA")
            'Tax Code Inf (9)
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " "))
            'PIN/TIN (8)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PINSocSec), 8, " "))

            'filler (4)
            .Append(Utilities.FillBlanks("", 4, " "))
            'SSA Office Code  filler (5)
            .Append(Utilities.FillBlanks("", 5, " "))
            'ResubIndicator (1)
            If Not dr.IsResubIndicatorNull Then
                ' A stored indicator is written as it is. Only the value 1 also writes ResubWFID
                ' into the next six positions; any other value leaves them blank.
                .Append(dr.ResubIndicator)
                If dr.ResubIndicator = 1 Then
                    'Resub Wfid filler (6)
                    .Append(Utilities.FillBlanks(dr.ResubWFID, 6, " "))
                Else
                    'Resub Wfid filler (6)
                    .Append(Utilities.FillBlanks("", 6, " "))
                End If

            Else
                'Resub Wfid filler (6)
                .Append("0")
                ' A null indicator is written as "0" followed by six blanks, so this field group
                ' spans seven characters whichever branch runs.
                .Append(Utilities.FillBlanks("", 6, " "))
            End If

            'Type of Return (2)
            .Append("99")
            'Transmitter Name
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 57, " "))

            'Transmitter Mailing address (66)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress1), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress2), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalCity), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalState), 2, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalZipCode), 9, " "))
            'Transmitter mailing Foreign  filler (5), mailing foreign postal code filler (23)  
            'transmitter country filler (15), transmitter zo file LOCATION CDAnd filler (2)
            .Append(Utilities.FillBlanks("", 5, " "))
            .Append(Utilities.FillBlanks("", 23, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 2, " "))

            'Company Name (same transmitter) filler (57)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 57, " "))

            ' When there is no second address line, the first line moves into the second slot and
            ' the first slot is left blank. For example, "PO Box 12" with an empty PostalAddress2
            ' is written as 22 blanks followed by "PO Box 12" padded to 22. The transmitter block
            ' above keeps the lines in their stored order.
            If dr.PostalAddress2.Trim.Length = 0 Then
                'Company secondary address
                .Append(Utilities.FillBlanks("", 22, " "))
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress1), 22, " "))
            Else
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress1), 22, " "))
                .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress2), 22, " "))
            End If

            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalCity), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalState), 2, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalZipCode), 9, " "))
            'Transmitter mailing Foreign  filler (5), mailing foreign postal code filler (23)  
            'transmitter country filler (15), transmitter zo file LOCATION CDAnd filler (2)
            .Append(Utilities.FillBlanks("", 5, " "))
            .Append(Utilities.FillBlanks("", 23, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 2, " "))

            'Contact Name (27)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ContactPerson), 27, " "))
            'Transmitter telephone (15)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ContactPhone), 15, " "))
            'Transmitter Phone Extension filler (5)
            .Append(Utilities.FillBlanks("", 5, " "))
            'TransmitterFax Number filler (3)
            .Append(Utilities.FillBlanks("", 3, " "))
            'Transmitter E-mail filler (40)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ContactEmail), 40, " "))
            'Transmitter E-mail filler (3)
            .Append(Utilities.FillBlanks("", 3, " "))
            'Filler (10)
            .Append(Utilities.FillBlanks("", 10, " "))

            'Method of Notification (1)
            If dr.IsMethodOfNotificationNull Then
                ' A missing notification method defaults to "2"; a stored value is padded to one
                ' character.
                .Append("2")
            Else
                .Append(Utilities.FillBlanks(dr.MethodOfNotification, 1, " "))
            End If
            'Test File indicator (1)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PreparerCode), 1, " "))
            'Filler (12)
            .Append(Utilities.FillBlanks("", 12, " "))

        End With
    End Sub
    ''' <summary>
    ''' Writes the RE employer record from the same basic-info row as RA. The year comes from
    ''' MyCurrentTaxYear as it is; with a four-character year the widths here total 512. Several
    ''' indicators are written as fixed literals rather than read from the row.
    ''' </summary>
    Private Sub LoadW2RE_Specification(ByVal dr As dsClientData.tblBasicInfoRow)
        With Me.theFileString
            'now for the meat, I will do it line by line, not attempting procedure. (just to ease up the reading)
            'Starting to fill the blanks
            .Append("RE")
            'Record Identifier and Tax Year (6)
            .Append(MyCurrentTaxYear)
            'Consent Code
            .Append(Utilities.FillBlanks("", 1, " "))
            'Tax Code Info (9)
            .Append(Utilities.FillBlanks(dr.CompanyIDNumber, 9, " "))
            'Previous EIN (9)
            .Append(Utilities.FillBlanks("", 9, " "))

            ' ClosingBussInd becomes "1" when True and "0" when False.
            If dr.ClosingBussInd Then
                .Append("1")
            Else
                .Append("0")
            End If

            'SSA Office Code filler (4)
            .Append(Utilities.FillBlanks("", 4, " "))
            'Agent for EIN (9)
            .Append(Utilities.FillBlanks("", 9, " "))
            'Establishment name  filler  (57)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.CompanyName), 57, " "))

            'Est mail Address (66)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress1), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalAddress2), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalCity), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalState), 2, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.PostalZipCode), 9, " "))
            'Est mailing Foreign Address  (5), Est Foreign Ppostal cod  (23), Est County (15) & filler (1)
            'Place of work state self insurance (1)
            'Wages based on future (1), (2)
            .Append("N")
            ' The literal "N" followed by 4, 23, 15 and 2 blanks fills 45 positions, the same span
            ' as the foreign-address block in the RA record.
            .Append(Utilities.FillBlanks("", 4, " "))
            .Append(Utilities.FillBlanks("", 23, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 2, " "))

            'Employer Code  (1)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.EmployerCode), 1, " "))
            'Deceased ind (1)
            .Append("P")
            'Terminating Business Indicator
            .Append("0")
            'Filler (291)
            .Append(Utilities.FillBlanks("", 291, " "))

        End With
    End Sub
    ''' <summary>
    ''' Writes the RW wage record for one W-2 row. Name and address fields match those in RS, and
    ''' the surname written is the joined LastName from the query. Money fields go through
    ''' FillCurrency with an 11-character zero fill, while the monthly, plan and pension groups are
    ''' written as runs of zeros; the widths total 512.
    ''' </summary>
    Private Sub LoadW2RW_Specification(ByVal dr As dsClientData.tblRptF499R2W2Row)
        With Me.theFileString
            'now for the meat, I will do it line by line, not attempting procedure. (just to ease up the reading)
            'Starting to fill the blanks
            .Append("RW")
            'SSN(9)
            .Append(Utilities.FillBlanks(dr.SocialSecurityNo, 9, " "))
            'Employee First Name (15)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.FirstName), 15, " "))
            'Employee Middle Name (15)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.MiddleName), 15, " "))
            'Employee Last Name (20)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.LastName), 20, " "))
            'Last Name Suffix (4)
            .Append(Utilities.FillBlanks("", 4, " "))
            'Delivery Address (22)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Address1), 22, " "))
            'Secondary Address (22) *
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Address2), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.City), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.State), 2, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ZipCode), 9, " "))
            'filler (5), filler (23), filler (15), CD (2)
            .Append(Utilities.FillBlanks("", 5, " "))
            .Append(Utilities.FillBlanks("", 23, " "))
            .Append(Utilities.FillBlanks("", 15, " "))
            .Append(Utilities.FillBlanks("", 2, " "))
            'Janusary Totals (11)
            .Append(Utilities.FillBlanks("", 11, "0"))
            'Feb Totals (11)
            .Append(Utilities.FillBlanks("", 11, "0"))

            'SSA Wages (11)
            .Append(Utilities.FillCurrency(dr.F499R2W2SocSecWages, 11, "0", False))
            'SSA Taxes (11)
            .Append(Utilities.FillCurrency(dr.F499R2W2SocSecTaxWithheld, 11, "0", False))

            'Medicare wages (11)
            .Append(Utilities.FillCurrency(dr.F499R2W2MedWagesTips, 11, "0", False))
            'Medicare Taxes (11)
            .Append(Utilities.FillCurrency(dr.F499R2W2MedTaxWithheld, 11, "0", False))

            'Soc SEc tips (11)
            .Append(Utilities.FillCurrency(dr.F499R2W2SocSecTips, 11, "0", False))
            'AllocatedTips (11), AdvanceEIC (13), Dependant care (11)
            '409A 11, 457b PLan 11, 125 plans
            .Append(Utilities.FillBlanks("", 132, "0"))
            'NQPlans (11)
            .Append(Utilities.FillBlanks("", 11, " "))

            'pension plans
            .Append(Utilities.FillBlanks("", 55, "0"))
            'Healthcare Premiums(11) + (12) Filler
            .Append(Utilities.FillCurrency(dr.F499R2W2HealthCoverage, 11, "0", False))
            ' Health coverage is the only plan amount taken from the row. The indicator and filler
            ' positions that follow are constants, so changing them changes every employee's
            ' record.
            .Append(Utilities.FillBlanks("", 12, " "))
            'Indicator
            .Append("0")
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append("0")
            .Append("0")
            .Append(Utilities.FillBlanks("", 23, " "))
        End With
    End Sub
    ''' <summary>
    ''' Writes the RO record for one W-2 row. The only amount in its first part is the sum of the
    ''' two uncollected tip taxes; e.g. 12.50 and 3.10 are passed to FillCurrency as 15.60. The
    ''' second part repeats the wage pieces and their total, withholding and retirement fund. The
    ''' widths total 512.
    ''' </summary>
    Private Sub LoadW2RO_Specification(ByVal dr As dsClientData.tblRptF499R2W2Row)
        With Me.theFileString
            'now for the meat, I will do it line by line, not attempting procedure. (just to ease up the reading)
            'Starting to fill the blanks
            .Append("RO")
            'Filler (9)
            .Append(Utilities.FillBlanks("", 9, " "))
            'Numeric Code (2)
            'Filler (11)
            .Append(Utilities.FillBlanks("", 11, "0"))
            'Other amount (11)
            .Append(Utilities.FillCurrency(dr.F499R2W2UncSocSecTaxTips + dr.F499R2W2UncMedTaxTips, 11, "0", False))
            'Filler (33)
            'Filler (44)
            .Append(Utilities.FillBlanks("", 77, "0"))
            'Other Desc (4), other telephone (10), Data Processor Ind (1), Data Processor (9), Bank Transit (9)
            'Bank Reserve (8), Bank Account (17)
            .Append(Utilities.FillBlanks("", 164, " "))
            'W3 Record
            'SSA Wages (11)
            .Append(Utilities.FillCurrency(dr.F499R2W2Wages, 11, "0", False))
            .Append(Utilities.FillCurrency(dr.F499R2W2Commissions, 11, "0", False))
            .Append(Utilities.FillCurrency(dr.F499R2W2Allowances, 11, "0", False))
            .Append(Utilities.FillCurrency(dr.F499R2W2Tips, 11, "0", False))
            ' The total is summed here from the row's four pieces rather than read from the
            ' query's Total column; e.g. wages 20000, commissions 1500, allowances 0 and tips 500
            ' give 22000.
            .Append(Utilities.FillCurrency(dr.F499R2W2Wages + dr.F499R2W2Commissions + dr.F499R2W2Allowances + dr.F499R2W2Tips, 11, "0", False))
            .Append(Utilities.FillCurrency(dr.F499R2W2TaxWithheld, 11, "0", False))
            .Append(Utilities.FillCurrency(dr.F499R2W2RetirementFund, 11, "0", False))
            .Append(Utilities.FillBlanks("", 11, " "))
            .Append(Utilities.FillBlanks("", 11, "0"))
            .Append(Utilities.FillBlanks("", 11, "0"))
            .Append(Utilities.FillBlanks("", 128, " "))


        End With
    End Sub
    ''' <summary>
    ''' Writes the RS state record for one W-2 row, starting with the literal code "PR". It combines
    ''' the employee's name and address, plan amounts, the formatted closing date, the nine-digit
    ''' control number and the specialist number. With eight-character dates and a control number of
    ''' at most nine digits, the widths total 512.
    ''' </summary>
    Private Sub LoadW2RS_Specification(ByVal dr As dsClientData.tblRptF499R2W2Row)
        Dim tblBasicInfoAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
        Dim theClientData As New dsClientData
        tblBasicInfoAdapter.Connection = Connection
        tblBasicInfoAdapter.Fill(theClientData.tblBasicInfo, EntityID)
        ' Each call queries tblBasicInfo again, so the query runs once per W-2 row, and only
        ' SpecialistNumber is used from it. Row 0 must exist, or the call throws into the caller's
        ' catch.
        Dim drBasicInfo As dsClientData.tblBasicInfoRow = theClientData.tblBasicInfo.Rows.Item(0)

        With Me.theFileString
            'now for the meat, I will do it line by line, not attempting procedure. (just to ease up the reading)
            'Starting to fill the blanks
            .Append("RS")
            'Record Identifier
            .Append("PR")
            ' Five zeros follow the literal "PR" code before the SSN.
            .Append(Utilities.FillBlanks("", 5, "0"))
            'SSN(9)
            .Append(Utilities.FillBlanks(dr.SocialSecurityNo, 9, " "))
            'Employee First Name (15)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.FirstName), 15, " "))
            'Employee Middle Name (15)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.MiddleName), 15, " "))
            'Employee Last Name (20)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.LastName), 20, " "))
            'Last Name Suffix (4)
            .Append(Utilities.FillBlanks("", 4, " "))
            'Delivery Address (22)
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Address1), 22, " "))
            'Secondary Address (22) *
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.Address2), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.City), 22, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.State), 2, " "))
            .Append(Utilities.FillBlanks(Utilities.CleanString(dr.ZipCode), 9, " "))
            'Special Pay Amount (11)
            'Foreign State Or Province
            'Foreign Postal Code
            'Filler (18)
            .Append(Utilities.FillBlanks("", 45, " "))
            .Append(Utilities.FillCurrency(dr.F499R2W2Contributions, 11, "0", False))
            .Append(Utilities.FillCurrency(dr.F499R2W2SaveDuplicate, 11, "0", False))
            .Append(Utilities.FillBlanks("", 26, "0"))
            .Append(Utilities.FillBlanks("", 31, " "))
            .Append(Utilities.FillBlanks("", 34, "0"))
            .Append(Utilities.FillBlanks("", 1, " "))
            .Append(Utilities.FillBlanks("", 22, "0"))
            .Append(Utilities.FillBlanks("", 17, " "))


            ' OperClosingDate is turned into MMDDYYYY by FormatDate; a null becomes an empty
            ' string and therefore "00000000".
            .Append(FormatDate(Utilities.CleanString(Utilities.IsNull(dr.OperClosingDate, ""))))
            ' A null control number becomes 0, and the value is padded on the left to nine digits,
            ' e.g. 1234 becomes "000001234". PadLeft never shortens a longer value.
            .Append(Utilities.IsNull(dr.F499R2W2ControlNumber, 0).ToString.PadLeft(9, "0"c))
            .Append(Utilities.FillCurrency(dr.F499R2W2CostPensionAnnuity, 11, "0", False))
            .Append(Utilities.FillCurrency(dr.F499R2W2ContCODAPlans, 11, "0", False))
            .Append(Utilities.FillCurrency(dr.F499R2W2ReimbursedExpenses, 11, "0", False))
            .Append(" ")
            .Append(Utilities.FillBlanks("", 5, " "))


            .Append(Utilities.FillCurrency(dr.F499R2W2UncSocSecTaxTips, 11, "0", False))
            .Append(Utilities.FillCurrency(dr.F499R2W2UncMedTaxTips, 11, "0", False))
            ' SpecialistNumber is zero-filled rather than blank-filled, and it comes from the
            ' freshly loaded basic-info row, not from the joined W-2 row.
            .Append(Utilities.FillBlanks(Utilities.CleanString(drBasicInfo.SpecialistNumber), 5, "0"))
            .Append(Utilities.FillCurrency(dr.F499R2W2SalActNO324, 11, "0", False))
            ' The pension start date goes to FormatDate without CleanString; an empty or
            ' unparseable value becomes "00000000".
            .Append(FormatDate(Utilities.IsNull(dr.F499R2W2DatePenStart, "")))
            .Append(Utilities.FillBlanks("", 38, " "))
            .Append(Utilities.FillBlanks("", 25, " "))
        End With
    End Sub
    ''' <summary>
    ''' Writes the RT totals record from the summary row. The record count is zero-padded to seven
    ''' digits, e.g. 42 becomes "0000042", and Format does not cut a longer count. Social security
    ''' and Medicare totals are 15-character currency fields, and the widths total 512.
    ''' </summary>
    Private Sub LoadW2RT_Specification(ByVal dr As dsClientData.tblSumF499R2W2Row)
        With Me.theFileString
            'now for the meat, I will do it line by line, not attempting procedure. (just to ease up the reading)
            'Starting to fill the blanks
            .Append("RT")
            'Employer Totals
            'Record Count
            .Append(Format(dr.NumberOfRecords, "0000000"))
            'Adjusted Gross Income Total (15)
            'Payroll Deduction TOtal (15)
            .Append(Utilities.FillBlanks("", 15, "0"))
            .Append(Utilities.FillBlanks("", 15, "0"))
            .Append(Utilities.FillCurrency(dr.SocSecWages, 15, "0", False))
            .Append(Utilities.FillCurrency(dr.SocSecTaxWithheld, 15, "0", False))
            .Append(Utilities.FillCurrency(dr.MedWagesTips, 15, "0", False))
            .Append(Utilities.FillCurrency(dr.MedTaxWithheld, 15, "0", False))
            .Append(Utilities.FillCurrency(dr.SocSecTips, 15, "0", False))
            'Allocated tips (15), EIC (15), Adopt 15, Defined Contribution 409a (15), Nongovernmental (15)
            ' 425C (15), 457B (15), US, Indicator Code 2, total health plan premiums EMployer size 15
            .Append(Utilities.FillBlanks("", 180, "0"))
            ' A null health coverage total is written as a zero amount, so the field keeps its 15
            ' positions.
            If dr.IsHealthCoverageNull Then
                .Append(Utilities.FillCurrency(0, 15, "0", False))
            Else
                .Append(Utilities.FillCurrency(dr.HealthCoverage, 15, "0", False))
            End If

            'total pension contributions
            .Append(Utilities.FillBlanks("", 90, "0"))
            .Append(Utilities.FillBlanks("", 113, " "))

        End With
    End Sub
    ''' <summary>
    ''' Writes the RU totals record. It holds the same seven-digit count as RT, the combined
    ''' uncollected tip taxes, then the wage pieces, their sum, withholding and retirement fund as
    ''' 15-character amounts. The widths total 512.
    ''' </summary>
    Private Sub LoadW2RU_Specification(ByVal dr As dsClientData.tblSumF499R2W2Row)
        With Me.theFileString
            'now for the meat, I will do it line by line, not attempting procedure. (just to ease up the reading)
            'Starting to fill the blanks
            .Append("RU")
            'Record Count
            .Append(Format(dr.NumberOfRecords, "0000000"))
            'Dependent care (15)
            .Append(Utilities.FillBlanks("", 15, "0"))
            'NONQUALIFIED (15)
            'SSTax Wit Medicare Withheld
            .Append(Utilities.FillCurrency(dr.UncSocSecTaxTips + dr.UncMedTaxTips, 15, "0", False))

            'Other Amount (16), Other Amount 2 - (17) 
            .Append(Utilities.FillBlanks("", 120, "0"))
            .Append(Utilities.FillBlanks("", 195, " "))
            .Append(Utilities.FillCurrency(dr.Wages, 15, "0", False))
            .Append(Utilities.FillCurrency(dr.Commissions, 15, "0", False))
            .Append(Utilities.FillCurrency(dr.Allowances, 15, "0", False))
            .Append(Utilities.FillCurrency(dr.Tips, 15, "0", False))
            ' The total is summed from the four pieces, the same way RO builds each employee's
            ' total, so it equals the sum of the RO totals when the summary row holds the sums of
            ' the W-2 rows.
            .Append(Utilities.FillCurrency(dr.Wages + dr.Commissions + dr.Allowances + dr.Tips, 15, "0", False))
            .Append(Utilities.FillCurrency(dr.TaxWithheld, 15, "0", False))


            .Append(Utilities.FillCurrency(dr.RetirementFund, 15, "0", False))
            'Non-taxable
            'Non_1558 Social Security Tips 
            .Append(Utilities.FillBlanks("", 15, "0"))
            .Append(Utilities.FillBlanks("", 15, "0"))
            .Append(Utilities.FillBlanks("", 23, " "))
        End With

    End Sub
    ''' <summary>
    ''' Writes the RV record from two rows: the basic-info row supplies phone and access code, and
    ''' the summary row supplies six plan totals and two optional totals. The phone is cleaned and
    ''' zero-filled to ten positions; the widths total 512.
    ''' </summary>
    Private Sub LoadW2RV_Specification(ByVal drBasicInfo As dsClientData.tblBasicInfoRow, ByVal dr As dsClientData.tblSumF499R2W2Row)
        With Me.theFileString
            'now for the meat, I will do it line by line, not attempting procedure. (just to ease up the reading)
            'Starting to fill the blanks
            .Append("RV")
            'Contact phone (10)
            .Append(Utilities.FillBlanks(Utilities.CleanString(drBasicInfo.PhoneNumber), 10, "0"))
            'Access Code (5)
            .Append(Utilities.FillBlanks(drBasicInfo.AccessCode, 5, " "))


            'Cost of Pension and Annuity Plans (15)
            .Append(Utilities.FillCurrency(dr.CostPensionAnnuity, 15, "0", False))

            'Reimbursed Moving Expenses (15)
            .Append(Utilities.FillCurrency(dr.ReimbursedExpenses, 15, "0", False))

            'Contributions UNder CODA Plans (15)
            .Append(Utilities.FillCurrency(dr.ContCODAPlans, 15, "0", False))

            'Employer Contribution to Sal Reduction Plans (15)
            .Append(Utilities.FillCurrency(dr.SalActNo324, 15, "0", False))

            'Uncollected Social Security or RRTA Tax on Tips 
            .Append(Utilities.FillCurrency(dr.UncSocSecTaxTips, 15, "0", False))

            'Uncollected Medicare Tax on Tips (15)
            .Append(Utilities.FillCurrency(dr.UncMedTaxTips, 15, "0", False))

            'Group Term Life Insurance (15)
            If dr.IsContributionsNull Then
                ' Null contribution and duplicate totals are written as zero amounts, keeping the
                ' record length fixed.
                .Append(Utilities.FillCurrency(0, 15, "0", False))
            Else
                .Append(Utilities.FillCurrency(dr.Contributions, 15, "0", False))
            End If

            If dr.IsSaveDuplicateNull Then
                .Append(Utilities.FillCurrency(0, 15, "0", False))
            Else
                .Append(Utilities.FillCurrency(dr.SaveDuplicate, 15, "0", False))
            End If

            'Filler
            .Append(Utilities.FillBlanks("", 375, " "))

        End With
    End Sub
    ''' <summary>
    ''' Writes the closing RF record. Its count is the same NumberOfRecords used by RT and RU but
    ''' zero-padded to nine digits, e.g. 42 becomes "000000042".
    ''' </summary>
    Private Sub LoadW2RF_Specification(ByVal dr As dsClientData.tblSumF499R2W2Row)
        With Me.theFileString
            'now for the meat, I will do it line by line, not attempting procedure. (just to ease up the reading)
            'Starting to fill the blanks
            .Append("RF")

            'Filler (5)
            .Append(Utilities.FillBlanks("", 5, " "))
            'Details Employee Counts
            .Append(Format(dr.NumberOfRecords, "000000000"))
            'Filler (496)
            .Append(Utilities.FillBlanks("", 496, " "))
        End With
    End Sub
    ''' <summary>
    ''' Turns a date string into MMDDYYYY. Parsing follows the current culture; month and day are
    ''' padded to two digits, so month 3 and day 5 give "03" and "05", with the year appended after
    ''' them.
    ''' </summary>
    Private Function FormatDate(ByVal value As String) As String
        Dim TestDate As DateTime = New DateTime
        ' Anything that does not parse, including an empty string, yields eight zeros, so the
        ' field width stays the same.
        If Not DateTime.TryParse(value, TestDate) Then Return "00000000"

        Dim theMonth As String = DateTime.Parse(value).Month.ToString.PadLeft(2, "0"c)
        Dim theDay As String = DateTime.Parse(value).Day.ToString.PadLeft(2, "0"c)
        Dim theYear As Integer = DateTime.Parse(value).Year
        ' The year is appended without padding, so the result is eight characters for four-digit
        ' years.
        Return theMonth & theDay & theYear.ToString
    End Function
    ''' <summary>
    ''' Builds the ORDER BY list for the W-2 query from tblSortSettings rows stored under the
    ''' tblF499R2W2 table name, taken in SortOrder. Field names are joined with ", ", so rows
    ''' LastName then FirstName give "LastName, FirstName". With no rows the list is
    ''' SocialSecurityNo. The names go into the SQL text as they are, so each must name a column of
    ''' that query.
    ''' </summary>
    Private Function GetSortSettings() As Object
        'Get the sort Order 
        Dim theClientData As New dsClientData
        Dim MyDA3 As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & theClientData.tblF499R2W2.TableName & "' " & _
                                "ORDER BY SortOrder", Connection)
        Dim SortParams As String = ""
        'fill the dataset
        MyDA3.Fill(theClientData.tblSortSettings)
        If theClientData.tblSortSettings.Rows.Count > 0 Then
            For Each dr As dsClientData.tblSortSettingsRow In theClientData.tblSortSettings.Rows
                SortParams = SortParams & dr.FieldName & ", "
            Next
            ' Cuts the trailing ", " left by the loop. This branch only runs with at least one
            ' row, so the string always has at least two characters here.
            SortParams = SortParams.Substring(0, SortParams.Length - 2)
        Else
            ' Default order when no sort settings are stored for the table.
            SortParams = "SocialSecurityNo"
        End If
        Return SortParams
    End Function
    ''' <summary>
    ''' Checks every row returned by FillAll and collects one error row per W-2 that fails any
    ''' check, with a flag for each failing field. Simple checks run first; cross-field checks run
    ''' only when the row has at most one error so far. If any row fails, a message and an error
    ''' report are shown and the method returns False; otherwise it returns True.
    ''' </summary>
    Public Function ValidateW2() As Boolean
        Dim TheUtilities As New Functions

        Dim tblRptF499R2W2Adapter As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
        Dim theClientData As New dsClientData
        tblRptF499R2W2Adapter.Connection = Connection
        tblRptF499R2W2Adapter.FillAll(theClientData.tblRptF499R2W2)

        ' Three steps per row plus three for the report. Rows with two or more early errors skip
        ' the third step, so the bar may not reach its maximum.
        Dim ProgressBar As New ProgressBar("Validating F499R-2/W-2...", 0, theClientData.tblRptF499R2W2.Rows.Count * 3 + 3, 1)
        ProgressBar.Show()
        Dim iCounter As Integer = 0

        'create a datatable that will hold the error rows
        Dim dtError As New dsImport.tblImportErrorDataTable

        For Each dr As dsClientData.tblRptF499R2W2Row In theClientData.tblRptF499R2W2.Rows
            ProgressBar.IncreaseProgress()
            Dim iError As Integer = 0

            'add a new record
            Dim drError As dsImport.tblImportErrorRow = dtError.NewtblImportErrorRow
            ' LineNumber is the row's zero-based position in the loaded table, so the first W-2
            ' reports 0; the SSN is copied so the report can identify the row.
            drError.LineNumber = CType(iCounter, Short)
            drError.SocialSecurityNo = dr.SocialSecurityNo
            iCounter += 1
            '********************************
            'check for blank social security number->
            If dr.SocialSecurityNo.Length <> 9 Then
                ' An SSN that is both the wrong length and fails ValidSocialSecurity counts as two
                ' errors, which alone is enough to skip the cross-field checks below.
                iError += 1
                drError.SocialSecurityNoFlag = True
            End If
            'check for valid SSN
            If Not ValidSocialSecurity(dr.SocialSecurityNo) Then
                iError += 1
                drError.SocialSecurityNoFlag = True
            End If
            '*****************************
            'check for first name
            If dr.FirstName.Length < 2 Then
                iError += 1
                drError.FirstNameFlag = True
            End If
            'check for last name
            If dr.LastFather.Length < 2 Then
                iError += 1
                drError.LastFatherFlag = True
            End If
            '*****************************
            'State
            If String.IsNullOrEmpty(dr.LastMother) Then dr.LastMother = ""
            ' Null or empty text fields are replaced with "" in the loaded row so the Length
            ' checks below can run; a State of "" then fails the two-character check.
            If String.IsNullOrEmpty(dr.Address1) Then dr.Address1 = ""
            If String.IsNullOrEmpty(dr.Address2) Then dr.Address2 = ""
            If String.IsNullOrEmpty(dr.City) Then dr.City = ""
            If String.IsNullOrEmpty(dr.State) Then dr.State = ""
            If String.IsNullOrEmpty(dr.ZipCode) Then dr.ZipCode = ""
            If dr.State.Length <> 2 Then
                iError += 1
                drError.StateFlag = True
            End If
            'zip code
            If MyHostType <> ReturnType.IEL Then
                ' Zip codes are checked only for non-IEL hosts and must be 5 or 9 characters;
                ' "12345" passes, while a 7-character value is flagged.
                If dr.ZipCode.Length <> 5 And dr.ZipCode.Length <> 9 Then
                    iError += 1
                    drError.ZipCodeFlag = True
                End If
            End If
            '***************************************
            'address related issues

            'Attribute D - Date Retirement Plan Service Began 
            If Not IsDate(dr.F499R2W2DatePenStart) And dr.F499R2W2DatePenStart <> "" Then
                iError += 1
                drError.StateFlag = True
            End If

            ' A null cost of pension is replaced with 0 in the row before it is tested, so the
            ' IsNumeric check that follows sees a number unless the stored value itself is not
            ' numeric.
            dr.F499R2W2CostPensionAnnuity = TheUtilities.IsNull(dr.F499R2W2CostPensionAnnuity, 0)
            ' Each amount is tested with IsNumeric after IsNull supplies 0 for a missing value, so
            ' a null amount never counts as an error here; each failure adds one to iError and
            ' sets that field's flag.
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2CostPensionAnnuity, 0)) Then
                iError += 1
                drError.CostPensionAnnuityFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2Wages, 0)) Then
                iError += 1
                drError.WagesFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2Commissions, 0)) Then
                iError += 1
                drError.CommissionsFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2Allowances, 0)) Then
                iError += 1
                drError.AllowancesFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2Tips, 0)) Then
                iError += 1
                drError.TipsFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2ReimbursedExpenses, 0)) Then
                iError += 1
                drError.ReimbursedExpensesFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2TaxWithheld, 0)) Then
                iError += 1
                drError.TaxWithheldFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2RetirementFund, 0)) Then
                iError += 1
                drError.RetirementFundFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2ContCODAPlans, 0)) Then
                iError += 1
                drError.ContCODAPlansFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2SalActNO324, 0)) Then
                iError += 1
                drError.SalActNo324Flag = True
            End If

            ' Second progress step for the row, between the two groups of numeric checks.
            ProgressBar.IncreaseProgress()
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2SocSecWages, 0)) Then
                iError += 1
                drError.SocSecWagesFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2SocSecTaxWithheld, 0)) Then
                iError += 1
                drError.SocSecTaxWithheldFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2MedWagesTips, 0)) Then
                iError += 1
                drError.MedWagesTipsFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2MedTaxWithheld, 0)) Then
                iError += 1
                drError.MedTaxWithheldFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2SocSecTips, 0)) Then
                iError += 1
                drError.SocSecTipsFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2UncSocSecTaxTips, 0)) Then
                iError += 1
                drError.UncSocSecTaxTipsFlag = True
            End If
            If Not IsNumeric(TheUtilities.IsNull(dr.F499R2W2UncMedTaxTips, 0)) Then
                iError += 1
                drError.UncMedTaxTipsFlag = True
            End If


            ' GroupCode gets the same null-to-"" normalisation as the address fields.
            If String.IsNullOrEmpty(dr.GroupCode) Then dr.GroupCode = ""

            'do bulk of the validation if there is not more than one 
            If iError <= 1 Then
                'create the adapter for the basic info table
                Dim tblBasicInfoAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
                ' Reached only when the row has at most one error so far. The entity's basic info
                ' is loaded here for the caps it holds, MaxSocialSecurity and MaxSocSecTaxWith.
                tblBasicInfoAdapter.Connection = Connection
                tblBasicInfoAdapter.Fill(theClientData.tblBasicInfo, EntityID)
                Dim drBasicInfo As dsClientData.tblBasicInfoRow = theClientData.tblBasicInfo.Rows.Item(0)

                ' A W-2 whose four pay pieces plus social security wages add up to zero or less is
                ' flagged under WagesFlag. All five at 0 fails, while 0 wages with 500 tips
                ' passes.
                If dr.F499R2W2Wages _
                    + dr.F499R2W2Commissions _
                    + dr.F499R2W2Allowances _
                    + dr.F499R2W2Tips _
                    + dr.F499R2W2SocSecWages <= 0 Then
                    iError += 1
                    drError.WagesFlag = True
                End If

                ' Tax withheld and retirement fund may not exceed gross pay; e.g. pieces 1000, 0,
                ' 0 and 200 give 1200, so a withholding of 1300 is flagged.
                If dr.F499R2W2TaxWithheld > dr.F499R2W2Wages _
                    + dr.F499R2W2Commissions _
                    + dr.F499R2W2Allowances _
                    + dr.F499R2W2Tips Then
                    iError += 1
                    drError.TaxWithheldFlag = True
                End If

                If dr.F499R2W2RetirementFund > dr.F499R2W2Wages _
                    + dr.F499R2W2Commissions _
                    + dr.F499R2W2Allowances _
                    + dr.F499R2W2Tips Then
                    iError += 1
                    drError.RetirementFundFlag = True
                End If

                ' Social security wages, social security tax and social security tips are each
                ' compared with the entity's caps from basic info.
                If dr.F499R2W2SocSecWages > drBasicInfo.MaxSocialSecurity Then
                    iError += 1
                    drError.SocSecWagesFlag = True
                End If

                If dr.F499R2W2SocSecTaxWithheld > drBasicInfo.MaxSocSecTaxWith Then
                    iError += 1
                    drError.SocSecTaxWithheldFlag = True
                End If

                ' CODA contributions above 11000.0 are flagged; the limit is a literal in the
                ' code, not read from basic info.
                If dr.F499R2W2ContCODAPlans > 11000.0 Then
                    iError += 1
                    drError.ContCODAPlansFlag = True
                End If


                If dr.F499R2W2SocSecTips > drBasicInfo.MaxSocialSecurity Then
                    iError += 1
                    drError.SocSecTipsFlag = True
                End If
                ProgressBar.IncreaseProgress()

                ' Medicare wages may not be lower than social security wages plus tips; e.g. wages
                ' of 40000 and tips of 2000 give 42000, so Medicare wages of 41000 are flagged.
                Dim SocSecWagesTips As Decimal = dr.F499R2W2SocSecWages + dr.F499R2W2SocSecTips
                If dr.F499R2W2MedWagesTips < SocSecWagesTips Then
                    iError += 1
                    drError.MedWagesTipsFlag = True
                End If
                SocSecWagesTips = dr.F499R2W2SocSecWages + dr.F499R2W2SocSecTips

                ' The same sum is then compared with the cap, flagging both wages and tips. With a
                ' cap of 100000, wages of 95000 and tips of 8000 give 103000 and set both flags,
                ' even though each alone is under the cap.
                If SocSecWagesTips > drBasicInfo.MaxSocialSecurity Then
                    iError += 1
                    drError.SocSecWagesFlag = True
                    drError.SocSecTipsFlag = True
                End If

            End If
            '**************************************

            If iError > 0 Then dtError.Rows.Add(drError)
        Next

        ProgressBar.Close()
        ' Any collected error row stops the filing: the message in the chosen language is shown
        ' first, then the error report.
        If dtError.Rows.Count > 0 Then
            MsgBox(GetTextLanguage("Errors were found during validation of F 499R-2/W-2 Please print the following error report and verify your information.", "Se encontraron errores en la validación de la W2. Refiérase al siguiente reporte y verifique su información."), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)

            'create the report to display
            Dim ImportErrorReport As New rptImportError

            'create the basicinfo dataset and get the companyname.
            Dim tblBasicInfoAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            tblBasicInfoAdapter.Connection = Connection
            ' A missing company name is replaced with "" before it becomes the report's parameter.
            Dim CompanyName As String = tblBasicInfoAdapter.GetCompanyName(EntityID)
            ProgressBar.IncreaseProgress()

            If CompanyName Is Nothing Then CompanyName = ""
            ProgressBar.IncreaseProgress()

            'Set the datasource for the report, and its one parameter
            ImportErrorReport.SetDataSource(dtError.CopyToDataTable)
            ' The report receives a copy of the error rows and the company name as its first
            ' parameter.
            ImportErrorReport.SetParameterValue(0, CompanyName)
            ProgressBar.IncreaseProgress()

            'create a ReportPreview with a report
            Dim frmReportPreview As New ReportPreview(ImportErrorReport, "F499R-2/W-2 Errors")

            ' The preview is modal, so the method returns False only after the user closes the
            ' report, and the calling run then ends.
            frmReportPreview.ShowDialog()

            'end the program because there are errors in the reports
            Return False
        End If

        'if you get this far then everything is alright and we can return True
        Return True
    End Function
End Class
