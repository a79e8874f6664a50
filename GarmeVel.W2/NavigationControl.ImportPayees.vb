' Imports a batch of W-2 payee rows into the open client's data, checking each row field by field
' and writing only rows that pass. An import log row is created first, and its identity tags every
' employee and W-2 row written, so the import can be traced back to its log entry. Rows with
' problems go into an error table that is shown as a printable report at the end, and rows put in
' the matching table go to a matching dialog. The log row is then updated with the final count,
' and the control reloads its data.
Imports System.ComponentModel
Imports ETUtilities
Imports ETUtilities.cls

Partial Public Class NavigationControl
    Inherits UserControl

#Region "Events"

#End Region

#Region "Fields"


#End Region

#Region "Overrides"

#End Region

#Region "Methods"

    ''' <summary>
    ''' Runs the whole import in one pass. It checks capacity, opens the log entry, loads the
    ''' limits, then validates and saves each row, and finally hands off rows to be matched and
    ''' reports errors. It needs the shared Connection, EntityID and DsClientData to be set up
    ''' before it is called.
    ''' </summary>
    Private Sub ProcessPayeeImportData(ByVal importData As dsImport.F499R2W2ImportLayoutDataTable, ByVal Source As ImportSourceEnum)

        ' Each of these two is reset to Nothing at the start of every row, so no value carries
        ' over from the previous row.
        Dim nEmployeeID As Nullable(Of Integer)
        Dim nW2ID As Nullable(Of Integer)
        ' Counts the rows actually written as W-2 records, plus any that the matching dialog
        ' imports. This number goes into the log and the final message.
        Dim nTotalRecords As Integer
        ' Never assigned, so the log row is inserted with no completion date until the Update call
        ' at the end fills one in.
        Dim dBlankDate As Nullable(Of Date)

        ' The record limit is checked only for this host type. It adds the rows already shown in
        ' the grid to the incoming rows, so the whole import is refused before any log entry or
        ' row is written.
        If modUtilities.MyHostType = ReturnType.IEL Then
            If DsClientData.tblF499R2W2GridView.Count + importData.Count > MAX_RECORDS Then
                MsgBox("Usted ha llegado al máximo de 249 records permitidos.", MsgBoxStyle.Critical, "Aviso al Usuario")
                Exit Sub
            End If
        End If

        ' Counts data rows from 1 and is advanced at the bottom of the loop whatever the outcome,
        ' so error report lines follow the source order.
        Dim nLineNumber As Integer = 1

        ' errorLog collects one row per flagged record for the final report, and importDataTable
        ' holds records to be passed to the matching dialog.
        Dim errorLog As New dsImport.tblImportErrorDataTable
        Dim importDataTable As New dsImport.F499R2W2ImportLayoutDataTable

        Dim adoImportLog As New dsImportTableAdapters.tblImportLogTableAdapter

        adoImportLog.Connection = Connection

        If adoImportLog.Connection.State <> ConnectionState.Open Then
            adoImportLog.Connection.Open()
        End If

        ' Opens the log entry with a zero count. Its new identity is read right after, on the same
        ' connection, because @@IDENTITY returns the last identity made on that connection.
        adoImportLog.Insert("W2", 0, dBlankDate)

        Dim adoCmd As New System.Data.OleDb.OleDbCommand("SELECT @@IDENTITY", adoImportLog.Connection)

        ' This ID is stamped on every employee and W-2 row inserted below, and it is used to
        ' finish the log entry at the end.
        Dim nImportLogID As Integer = CInt(adoCmd.ExecuteScalar())

        adoCmd = Nothing

        Dim adoEmployees As New dsClientDataTableAdapters.tblEmployeesTableAdapter
        Dim adoF499R2W2 As New dsClientDataTableAdapters.tblF499R2W2TableAdapter

        adoEmployees.Connection = Connection
        adoF499R2W2.Connection = Connection

        ' The progress maximum is set to the number of rows, and the bar is advanced once at the
        ' top of each pass.
        Dim pb As New VALRENO.Utilities.ProgressBar("Import W2", 0, 100, 1)
        pb.progressMax = importData.Rows.Count
        pb.InitializeProgress()
        pb.Show()

        Dim adoBasicInfo As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
        adoBasicInfo.Connection = Connection
        ' Loads the client's basic info so its social security limits can be used as caps in the
        ' checks below. Rows(0) assumes the fill returned at least one row.
        adoBasicInfo.Fill(DsClientData.tblBasicInfo, EntityID)
        Dim BasicInfoRow As dsClientData.tblBasicInfoRow = DsClientData.tblBasicInfo.Rows(0)


        For Each importRecord As dsImport.F499R2W2ImportLayoutRow In importData.Rows

            nEmployeeID = Nothing
            nW2ID = Nothing

            pb.IncreaseProgress()

            ' Every failed check adds one to this count and sets a flag on errorRow. A count of
            ' zero is the only way a row reaches the insert branch.
            Dim nRecordErrorCount As Integer = 0

            Dim errorRow As dsImport.tblImportErrorRow
            errorRow = errorLog.NewtblImportErrorRow

            If Source = ImportSourceEnum.Excel Then
                errorRow.LineNumber = nLineNumber + 1
            Else
                errorRow.LineNumber = nLineNumber
            End If

            Dim decSocSecWagesTips As Decimal

            ' Normalizes every column before any check runs. Null cells take the column default,
            ' or an empty string when there is none, and other values are trimmed, so the length
            ' checks below see no stray spaces.
            For Each dataColumn As Data.DataColumn In importData.Columns
                'replace all tbd null values with its default value or empty string
                If importRecord.IsNull(dataColumn) Then
                    If cls.IsNull(dataColumn.DefaultValue) Then
                        importRecord(dataColumn.ColumnName) = ""
                    Else
                        importRecord(dataColumn.ColumnName) = dataColumn.DefaultValue
                    End If
                Else
                    importRecord(dataColumn.ColumnName) = importRecord(dataColumn.ColumnName).ToString().Trim()
                End If
            Next

            ' Turns each money column into a Decimal, with null meaning 0. The later rounding
            ' steps can then parse every one of them as a Double.
            importRecord.CostPensionAnnuity = CDec(cls.IsNull(importRecord.CostPensionAnnuity, 0))
            importRecord.Wages = CDec(cls.IsNull(importRecord.Wages, 0))
            importRecord.Commissions = CDec(cls.IsNull(importRecord.Commissions, 0))
            importRecord.Allowances = CDec(cls.IsNull(importRecord.Allowances, 0))
            importRecord.Tips = CDec(cls.IsNull(importRecord.Tips, 0))
            importRecord.ReimbursedExpenses = CDec(cls.IsNull(importRecord.ReimbursedExpenses, 0))
            importRecord.TaxWithheld = CDec(cls.IsNull(importRecord.TaxWithheld, 0))
            importRecord.RetirementFund = CDec(cls.IsNull(importRecord.RetirementFund, 0))
            importRecord.ContCODAPlans = CDec(cls.IsNull(importRecord.ContCODAPlans, 0))
            importRecord.SalActNo324 = CDec(cls.IsNull(importRecord.SalActNo324, 0))
            importRecord.SocSecWages = CDec(cls.IsNull(importRecord.SocSecWages, 0))
            importRecord.SocSecTaxWithheld = CDec(cls.IsNull(importRecord.SocSecTaxWithheld, 0))
            importRecord.MedWagesTips = CDec(cls.IsNull(importRecord.MedWagesTips, 0))
            importRecord.MedTaxWithheld = CDec(cls.IsNull(importRecord.MedTaxWithheld, 0))
            importRecord.SocSecTips = CDec(cls.IsNull(importRecord.SocSecTips, 0))
            importRecord.UncSocSecTaxTips = CDec(cls.IsNull(importRecord.UncSocSecTaxTips, 0))
            importRecord.UncMedTaxTips = CDec(cls.IsNull(importRecord.UncMedTaxTips, 0))
            importRecord.HealthCoverage = CDec(cls.IsNull(importRecord.HealthCoverage, 0))
            importRecord.Contributions = CDec(cls.IsNull(importRecord.Contributions, 0))
            importRecord.SaveDuplicate = CDec(cls.IsNull(importRecord.SaveDuplicate, 0))


            '###########################################################################
            '### PayeeF4 SSN, Name And Address                                       ###
            '###########################################################################
            errorRow.SocialSecurityNo = importRecord.SocialSecurityNo
            ' The SSN must be exactly nine digits and must also pass ValidSSN. For example,
            ' "123-45-678" fails on both length and IsNumeric.
            If Not importRecord.SocialSecurityNo.Length = 9 Or Not IsNumeric(importRecord.SocialSecurityNo) OrElse Not ValidSSN(importRecord.SocialSecurityNo) Then 'ssn
                nRecordErrorCount += 1
                errorRow.SocialSecurityNoFlag = True
            End If

            If (importRecord.FirstName.Length < 2) Or (importRecord.FirstName.Length > 30) Then 'first name
                nRecordErrorCount += 1
                errorRow.FirstNameFlag = True
            End If

            ' A middle name of two or more characters is flagged, so only an initial or a blank is
            ' accepted.
            If importRecord.MiddleName.Length >= 2 Then 'middle name
                nRecordErrorCount += 1
                errorRow.MiddleNameFlag = True
            End If

            If importRecord.LastFather.Length < 3 Or importRecord.LastFather.Length > 50 Then 'last father (or company name)
                nRecordErrorCount += 1
                errorRow.LastFatherFlag = True
            End If
            If String.IsNullOrEmpty(importRecord.LastMother) Then 'last mother
                importRecord.LastMother = ""
            End If

            ' Address, city and ZIP format problems all set the same Address1Flag. A hyphen in the
            ' ZIP is accepted only at index 5, as in "12345-6789".
            If (Trim(importRecord.Address1).Length < 4 OrElse importRecord.Address1.Length > 50 OrElse importRecord.Address2.Length > 50 OrElse
                importRecord.City.Length < 4 OrElse importRecord.City.Length > 30) OrElse (Not IsNumeric(importRecord.ZipCode.Replace("-", "")) And importRecord.ZipCode.Length > 10) _
                OrElse (importRecord.ZipCode.Contains("-") AndAlso importRecord.ZipCode.IndexOf("-") <> 5) Then 'state / zipcode
                nRecordErrorCount += 1
                errorRow.Address1Flag = True
            End If

            ' The hyphen is removed only after its position was checked. "12345-6789" becomes
            ' "123456789", which is nine characters and passes the length check further down.
            importRecord.ZipCode = importRecord.ZipCode.Replace("-", "")

            If String.IsNullOrEmpty(importRecord.Address1) Then
                importRecord.Address1 = ""
            End If
            If String.IsNullOrEmpty(importRecord.Address2) Then
                importRecord.Address2 = ""
            End If
            If String.IsNullOrEmpty(importRecord.City) Then
                importRecord.City = ""
            End If
            If String.IsNullOrEmpty(importRecord.State) Then
                importRecord.State = ""
            End If
            If String.IsNullOrEmpty(importRecord.ZipCode) Then
                importRecord.ZipCode = ""
            End If


            ' The state code problems and the ZIP problems below also set Address1Flag. One row
            ' can therefore add to the error count more than once while showing a single flag.
            If importRecord.State.Length <> 2 OrElse Not ValidState(importRecord.State) Then
                nRecordErrorCount += 1
                errorRow.Address1Flag = True
            End If
            ' After the hyphen is removed the ZIP must be 5 to 9 characters and pass ValidZipCode.
            If Trim(importRecord.ZipCode).Length < 5 OrElse importRecord.ZipCode.Length > 9 OrElse Not ValidZipCode(importRecord.ZipCode) Then
                nRecordErrorCount += 1
                errorRow.Address1Flag = True
            End If

            'cost of pension (data to calculate TotalPensionF4Exempt)
            importRecord.CostPensionAnnuity = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.CostPensionAnnuity, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.CostPensionAnnuity, 0)) Then  'cost of pension 
                nRecordErrorCount += 1
                errorRow.CostPensionAnnuityFlag = True
            End If

            'pending start date of pension (data to calculate TotalPensionF4Exempt)
            If String.IsNullOrEmpty(importRecord.DatePenStart) Then
                importRecord.DatePenStart = ""
            End If
            ' The pension start date and the pension cost must be given together. A valid date
            ' with a cost of 0 is flagged, a cost of 150 with no date is flagged, and a date that
            ' is not valid is flagged whatever the cost.
            If Trim(importRecord.DatePenStart).Length > 0 Then
                If ValidDate(importRecord.DatePenStart) Then
                    If importRecord.CostPensionAnnuity <= 0 Then
                        nRecordErrorCount += 1
                        errorRow.DatePenStartFlag = True
                    End If
                Else
                    nRecordErrorCount += 1 'Invalid format
                    errorRow.DatePenStartFlag = True
                End If
            Else
                If importRecord.CostPensionAnnuity > 0 Then
                    nRecordErrorCount += 1
                    errorRow.DatePenStartFlag = True
                End If
            End If

            'wages validation
            importRecord.Wages = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.Wages, 0)), 2)
            importRecord.SocSecWages = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.SocSecWages, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.Wages, 0)) Then 'Wages may result zero when it includes only tips. Example:A service worker employed on a part-time basis by a restaurant received tips of the amounts totaling $40 or more a month
                nRecordErrorCount += 1
                errorRow.WagesFlag = True
            ElseIf importRecord.Wages <= 0 And importRecord.SocSecWages <= 0 Then
                nRecordErrorCount += 1
                errorRow.WagesFlag = True
            End If

            'commissions validation
            importRecord.Commissions = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.Commissions, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.Commissions, 0)) Then 'commissions
                nRecordErrorCount += 1
                errorRow.CommissionsFlag = True
            End If

            'allowances validation
            importRecord.Allowances = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.Allowances, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.Allowances, 0)) Then 'allowances
                nRecordErrorCount += 1
                errorRow.AllowancesFlag = True
            End If

            'tips validation
            importRecord.Tips = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.Tips, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.Tips, 0)) Then 'Tips
                nRecordErrorCount += 1
                errorRow.TipsFlag = True
            End If

            'reimbursed expenses
            importRecord.ReimbursedExpenses = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.ReimbursedExpenses, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.ReimbursedExpenses, 0)) Then 'reimbursed expenses
                nRecordErrorCount += 1
                errorRow.ReimbursedExpensesFlag = True
            End If

            'tax withheld
            importRecord.TaxWithheld = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.TaxWithheld, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.TaxWithheld, 0)) Then 'tax withheld
                nRecordErrorCount += 1
                errorRow.TaxWithheldFlag = True
            Else
                ' Tax withheld must be less than gross pay, which is wages plus commissions,
                ' allowances and tips. With wages of 1000 and the other three at 0, a tax of 1000
                ' is flagged and a tax of 999.99 passes.
                If CDec(importRecord.TaxWithheld) >= CDec(importRecord.Wages) + CDec(importRecord.Commissions) + CDec(importRecord.Allowances) + CDec(importRecord.Tips) Then
                    nRecordErrorCount += 1
                    errorRow.TaxWithheldFlag = True
                End If
            End If

            importRecord.RetirementFund = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.RetirementFund, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.RetirementFund, 0)) Then 'retirement fund
                nRecordErrorCount += 1
                errorRow.RetirementFundFlag = True
            Else
                ' A nonzero retirement fund amount must be below wages alone. Commissions,
                ' allowances and tips are not counted in this test.
                If CDec(importRecord.RetirementFund) >= CDec(importRecord.Wages) And CDec(importRecord.RetirementFund) <> 0 Then
                    nRecordErrorCount += 1
                    errorRow.RetirementFundFlag = True
                End If
            End If

            importRecord.ContCODAPlans = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.ContCODAPlans, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.ContCODAPlans, 0)) Then 'contributions to COA plans
                nRecordErrorCount += 1
                errorRow.ContCODAPlansFlag = True
            Else
                ' A row may report a retirement fund or CODA plan contributions, but not both.
                ' Having both positive is flagged on the retirement fund, not on the CODA field.
                If CDec(importRecord.RetirementFund) > 0 And CDec(importRecord.ContCODAPlans) > 0 Then 'con CODA <> ret fund
                    nRecordErrorCount += 1
                    errorRow.RetirementFundFlag = True
                ElseIf CDec(importRecord.RetirementFund) > (CDec(importRecord.Wages) + CDec(importRecord.Commissions) + CDec(importRecord.Allowances) + CDec(importRecord.Tips)) Then
                    nRecordErrorCount += 1
                    errorRow.RetirementFundFlag = True
                End If

                ' CODA contributions must be below gross pay, figured the same way as in the tax
                ' check.
                If CDec(importRecord.ContCODAPlans) >= (CDec(importRecord.Wages) + CDec(importRecord.Commissions) + CDec(importRecord.Allowances) + CDec(importRecord.Tips)) Then
                    nRecordErrorCount += 1
                    errorRow.ContCODAPlansFlag = True
                End If
            End If
            ' This cap is applied outside the numeric check, so it also covers rows whose CODA
            ' value failed that check.
            If CDec(importRecord.ContCODAPlans) > 11000D Then
                nRecordErrorCount += 1
                errorRow.ContCODAPlansFlag = True
            End If

            'retirement fund and cont coda plans
            If CDec(importRecord.TaxWithheld) + CDec(importRecord.RetirementFund) + CDec(importRecord.ContCODAPlans) >= (CDec(importRecord.Wages) + CDec(importRecord.Commissions) + CDec(importRecord.Allowances) + CDec(importRecord.Tips)) Then  'reitrement fund + cont coda pans (exempt)
                nRecordErrorCount += 1
                errorRow.WagesFlag = True
            End If

            importRecord.SalActNo324 = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.SalActNo324, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.SalActNo324, 0)) Then 'salary act no 324 (= exempt by law)
                nRecordErrorCount += 1
                errorRow.SalActNo324Flag = True
            End If

            ' Only the first failing condition is flagged: first the numeric check, then the cap
            ' from basic info, then whether wages plus social security wages is above 0.
            If Not IsNumeric(IsNull(importRecord.SocSecWages, 0)) Then 'social security wages
                nRecordErrorCount += 1
                errorRow.SocSecWagesFlag = True
            ElseIf CDec(importRecord.SocSecWages) > BasicInfoRow.MaxSocialSecurity Then
                nRecordErrorCount += 1
                errorRow.SocSecWagesFlag = True
            ElseIf CDec(importRecord.Wages) + CDec(importRecord.SocSecWages) <= 0 Then
                nRecordErrorCount += 1
                errorRow.SocSecWagesFlag = True
            End If

            importRecord.SocSecTaxWithheld = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.SocSecTaxWithheld, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.SocSecTaxWithheld, 0)) Then 'Soc sec tax with g
                nRecordErrorCount += 1
                errorRow.SocSecTaxWithheldFlag = True
            ElseIf importRecord.SocSecTaxWithheld > Convert.ToDouble(BasicInfoRow.MaxSocSecTaxWith) Then
                nRecordErrorCount += 1
                errorRow.SocSecTaxWithheldFlag = True
            End If

            importRecord.MedWagesTips = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.MedWagesTips, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.MedWagesTips, 0)) Then 'medicare wages and tips
                nRecordErrorCount += 1
                errorRow.MedWagesTipsFlag = True
            End If

            importRecord.MedTaxWithheld = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.MedTaxWithheld, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.MedTaxWithheld, 0)) Then 'medicare tax withheld
                nRecordErrorCount += 1
                errorRow.MedTaxWithheldFlag = True
            End If

            importRecord.SocSecTips = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.SocSecTips, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.SocSecTips, 0)) Then 'social security tips
                nRecordErrorCount += 1
                errorRow.SocSecTipsFlag = True
            End If

            importRecord.UncSocSecTaxTips = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.UncSocSecTaxTips, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.UncSocSecTaxTips, 0)) Then 'uncollected soc sec tax on tips 
                nRecordErrorCount += 1
                errorRow.UncSocSecTaxTipsFlag = True
            ElseIf importRecord.UncSocSecTaxTips > Convert.ToDouble(BasicInfoRow.MaxSocialSecurity) Then
                nRecordErrorCount += 1
                errorRow.UncSocSecTaxTipsFlag = True
            End If

            importRecord.UncMedTaxTips = Round(My.Settings.RoundBehaviorPAY, Double.Parse(IsNull(importRecord.UncMedTaxTips, 0)), 2)
            If Not IsNumeric(IsNull(importRecord.UncMedTaxTips, 0)) Then 'uncollected medicare tax on tips
                nRecordErrorCount += 1
                errorRow.UncMedTaxTipsFlag = True
            End If

            If String.IsNullOrEmpty(importRecord.GroupCode) Then
                importRecord.GroupCode = ""
            End If

            'verify social security
            decSocSecWagesTips = CDec(importRecord.SocSecWages) + CDec(importRecord.SocSecTips)
            If importRecord.MedWagesTips < decSocSecWagesTips Then 'Soc sec wages and tips are included in the Medicare wages and tips. So, the later value is greater.
                nRecordErrorCount += 1
                errorRow.MedWagesTipsFlag = True
            End If

            If decSocSecWagesTips > BasicInfoRow.MaxSocialSecurity Then
                nRecordErrorCount += 1
                errorRow.SocSecWagesFlag = True
            End If

            'End of verification procedure for W2
            If nRecordErrorCount > 0 Then
                ' A row with any failed check is only logged. Nothing is written to the database
                ' for it.
                errorLog.Rows.Add(errorRow)
            Else
                Dim nRecordCount As Integer = 0
                If nW2ID.HasValue Then
                    nRecordCount = nW2ID.Value
                Else
                    nRecordCount = 0
                End If

                ' When both an employee and a W-2 are already known, the row goes to the matching
                ' table instead of being inserted. It is also added to the error log.
                If (nEmployeeID.HasValue And nRecordCount > 0) Then
                    importDataTable.ImportRow(importRecord)
                    errorLog.Rows.Add(errorRow)
                Else
                    If Not nEmployeeID.HasValue Then
                        If adoEmployees.Connection.State <> ConnectionState.Open Then
                            adoEmployees.Connection.Open()
                        End If

                        ' Creates the employee from the validated name and address fields, stamped
                        ' with the import log ID. The other fields are given fixed blank, false or
                        ' zero values.
                        adoEmployees.Insert(EntityID, 0, True, importRecord.SocialSecurityNo, "", importRecord.FirstName, importRecord.MiddleName, _
                            importRecord.LastFather, importRecord.LastMother, importRecord.Address1, importRecord.Address2, importRecord.City, importRecord.State, _
                            importRecord.ZipCode, "", "", False, "", False, 0, 0, 0, 0, 0, _
                            0, 0, 0, 0, False, 0, Date.Now, Date.Now, nImportLogID)

                        ' Reads the new employee's identity on the same connection right after the
                        ' insert, and that ID is used as the foreign key in the W-2 insert below.
                        Dim adoCmd2 As New System.Data.OleDb.OleDbCommand("SELECT @@IDENTITY", adoEmployees.Connection)
                        nEmployeeID = adoCmd2.ExecuteScalar()
                    End If

                    If nRecordCount = 0 Then
                        ' Writes the W-2 amounts as Decimals, linked to the employee and the
                        ' import log. Only this branch counts toward nTotalRecords.
                        adoF499R2W2.Insert(EntityID, "", nEmployeeID.Value, importRecord.DatePenStart, CDec(importRecord.CostPensionAnnuity), CDec(importRecord.Wages), CDec(importRecord.Commissions), _
                            CDec(importRecord.Allowances), CDec(importRecord.Tips), CDec(importRecord.ReimbursedExpenses), CDec(importRecord.TaxWithheld), CDec(importRecord.RetirementFund), CDec(importRecord.ContCODAPlans), _
                            CDec(importRecord.SocSecWages), CDec(importRecord.SocSecTaxWithheld), CDec(importRecord.MedWagesTips), CDec(importRecord.SocSecTips), CDec(importRecord.UncSocSecTaxTips), _
                            CDec(importRecord.UncMedTaxTips), CDec(importRecord.SalActNo324), nImportLogID, importRecord.GroupCode, False, Date.MinValue, Date.MinValue, CDec(importRecord.MedTaxWithheld), CDec(importRecord.HealthCoverage), _
                            CDec(importRecord.Contributions), CDec(importRecord.SaveDuplicate), False)

                        nTotalRecords += 1
                    Else
                        importDataTable.ImportRow(importRecord)
                        errorLog.Rows.Add(errorRow)
                    End If
                End If
            End If

            nLineNumber += 1
        Next

        ' The progress bar is closed before any dialog opens, so it is not left behind the
        ' matching form or the message boxes.
        pb.Close()
        ' Rows set aside for matching are handed to a modal dialog together with the log ID.
        ' Whatever it imports is added to the total before the log is updated.
        If importDataTable.Rows.Count > 0 Then
            Dim frmMatch As New frmImportMatchEmployees(TaxReturn, nImportLogID, importDataTable)
            frmMatch.ShowDialog()
            nTotalRecords += frmMatch.ImportCount
        End If

        ' Finishes the log entry opened at the start, using the final count and the completion
        ' time.
        adoImportLog.Update("W2", nTotalRecords, Date.Now, nImportLogID)
        adoImportLog = Nothing

        ' Reports the number saved against the number of source rows. For example, 8 of 10 means
        ' two rows were either flagged or set aside without being imported.
        MsgBox(String.Format("Finish importing {0} of {1} records.", nTotalRecords, importData.Rows.Count), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

        If errorLog.Rows.Count > 0 Then

            MsgBox("Errors were found during import. Please print the following error report and verify your information.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)

            Dim objRpt As New rptImportError
            Dim adoCompany As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            adoCompany.Connection = Connection

            Dim strCompName As String = adoCompany.GetCompanyName(EntityID)
            If strCompName Is Nothing Then strCompName = ""
            ' The report is given a copy of the error table, and the company name from basic info
            ' is passed as its first parameter. An empty string is used when no name was found.
            objRpt.SetDataSource(errorLog.CopyToDataTable())
            objRpt.SetParameterValue(0, strCompName)
            Dim objPreview As New VALRENO.Utilities.ReportPreview(objRpt, "Import Errors")
            objPreview.ShowDialog()
        End If
        ' Reloads the control's data so that newly inserted employees and W-2 rows show up in the
        ' grid.
        LoadData()
    End Sub

#End Region

End Class
