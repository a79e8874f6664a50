''' <summary>
''' Creates the W-2s of an entity from its payroll: the payroll detail of the period is summed per
''' employee; an employee without a W-2 gets a new one, an employee that already has one is listed
''' in frmTransferDuplicate, which replaces or keeps it (all are replaced when TransferAll is set).
''' </summary>
Module modTransferToReturn
    ''' <summary>
    ''' Read on every summary row. When True, an employee who already has a W-2 gets it updated in
    ''' place instead of being listed for the duplicate dialog.
    ''' </summary>
    Public TransferAll As Boolean = False

    ''' <summary>
    ''' Returns True when the run finishes, including after the duplicate dialog closes. Returns
    ''' False once an exception has been shown through MyErrorHandler.
    ''' </summary>
    Public Function FillReturn(ByVal theTaxReturn As Object, ByVal EntityID As Integer, ByVal dateFrom As String, ByVal dateTo As String) As Boolean
        Dim MyConnection As OleDb.OleDbConnection
        If MyHostType = ReturnType.ANNUAL Then
            MyConnection = CType(theTaxReturn, AnnualTaxReturn).FileConnection
        ElseIf MyHostType = ReturnType.PARENT Then
            MyConnection = CType(theTaxReturn, PayrollTaxReturn).FileConnection
        Else
            MyConnection = CType(theTaxReturn, IELTaxReturn).FileConnection
        End If

        Dim MyData As New dsTransferToReturn
        Dim ClientData As New dsClientData
        Dim SummaryTA As New dsTransferToReturnTableAdapters.tblSummaryTableAdapter
        Dim SettingsTA As New dsTransferToReturnTableAdapters.tblPayrollSettingsTableAdapter
        Dim W2TA As New dsClientDataTableAdapters.tblF499R2W2TableAdapter
        Dim EmployeesTA As New dsClientDataTableAdapters.tblEmployeesTableAdapter
        SummaryTA.Connection = MyConnection
        SettingsTA.Connection = MyConnection
        W2TA.Connection = MyConnection
        EmployeesTA.Connection = MyConnection
        Try
            ' The summary rows of the period drive the loop below. The W-2 table is loaded for the
            ' whole entity so each employee can be checked against it in memory.
            SummaryTA.FillByPeriod(MyData.tblSummary, EntityID, dateFrom, dateTo)
            SettingsTA.Fill(MyData.tblPayrollSettings, EntityID)
            W2TA.FillAll(ClientData.tblF499R2W2, EntityID)
            ' With no settings row or a null maximum the cap is Decimal.MaxValue, so social
            ' security wages always equal Medicare wages.
            Dim MaxSocialSecurity As Decimal = Decimal.MaxValue
            If MyData.tblPayrollSettings.Rows.Count > 0 AndAlso Not MyData.tblPayrollSettings(0).IsNull("MaxSocialSecurity") Then
                MaxSocialSecurity = MyData.tblPayrollSettings(0).MaxSocialSecurity
            End If

            Dim Duplicates As New dsClientData.tblEmployeesDataTable
            For Each s As dsTransferToReturn.tblSummaryRow In MyData.tblSummary
                Dim HasW2 As Boolean = ClientData.tblF499R2W2.Select("F499R2W2EmployeeID = " & s.EmployeeID).Length > 0
                If HasW2 And Not TransferAll Then
                    ' ClearBeforeFill is off so each FillBy appends to Duplicates instead of
                    ' replacing the employees already found.
                    EmployeesTA.ClearBeforeFill = False
                    EmployeesTA.FillBy(Duplicates, s.EmployeeID)
                    Continue For
                End If
                ' Wages exclude CODA contributions; social security wages add commissions,
                ' allowances and tips to them and stop at the maximum; Medicare wages don't stop.
                Dim Wages As Decimal = Amount(s, "Wages") - Amount(s, "ContCODAPlans")
                ' For example, wages of 50000 less 2000 CODA give 48000. Adding 1000 commissions,
                ' 500 allowances and no tips gives Medicare wages of 49500.
                Dim MedWages As Decimal = Wages + Amount(s, "Commissions") + Amount(s, "Allowances") + Amount(s, "Tips")
                ' With a maximum of 40000, the 49500 above becomes 40000 here while MedWages stays
                ' 49500.
                Dim SocSecWages As Decimal = IIf(MedWages > MaxSocialSecurity, MaxSocialSecurity, MedWages)
                ' HasW2 can only be True here when TransferAll is set. The existing W-2 is found
                ' by employee ID and its amounts are overwritten.
                If HasW2 Then
                    W2TA.UpdateByEmpID(EntityID, "", "", 0, Wages, Amount(s, "Commissions"), Amount(s, "Allowances"), Amount(s, "Tips"), _
                        Amount(s, "ReimbursedExpenses"), Amount(s, "TaxWithheld"), Amount(s, "RetirementFund"), Amount(s, "ContCODAPlans"), _
                        SocSecWages, Amount(s, "SocSecTaxWithheld"), MedWages, 0, 0, 0, Amount(s, "SalActNo324"), _
                        0, "", False, Date.MinValue, Date.MinValue, Amount(s, "MedTaxWithheld"), s.EmployeeID)
                Else
                    ' Fields the payroll summary doesn't supply are passed as zero, empty or
                    ' Nothing.
                    W2TA.Insert(EntityID, "", s.EmployeeID, "", 0, Wages, Amount(s, "Commissions"), Amount(s, "Allowances"), Amount(s, "Tips"), _
                        Amount(s, "ReimbursedExpenses"), Amount(s, "TaxWithheld"), Amount(s, "RetirementFund"), Amount(s, "ContCODAPlans"), _
                        SocSecWages, Amount(s, "SocSecTaxWithheld"), MedWages, 0, 0, 0, Amount(s, "SalActNo324"), _
                        Nothing, "", False, Nothing, Nothing, Amount(s, "MedTaxWithheld"), 0, 0, 0, False)
                End If
            Next

            ' The dialog opens only after every other employee has been written, and ShowDialog
            ' blocks until it closes.
            If Duplicates.Rows.Count > 0 Then
                Dim frm As New frmTransferDuplicate(theTaxReturn, 0, Duplicates)
                frm.ShowDialog()
            End If
        Catch ex As Exception
            MyErrorHandler(ex)
            ' Writes made before the exception stay in the database.
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' A null column counts as 0, so a missing amount adds nothing to the sums above.
    ''' </summary>
    Private Function Amount(ByVal s As DataRow, ByVal Column As String) As Decimal
        If s.IsNull(Column) Then Return 0
        Return CDec(s(Column))
    End Function
End Module
