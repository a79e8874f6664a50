''' <summary>
''' Builds SQL text in the Access/Jet dialect (DISTINCTROW, bracketed names, True literals) and
''' returns it without running it, so callers open the connection and execute it. The combo-box
''' queries share one pattern: a LEFT JOIN from a filed table to its correction table, followed by
''' an Is Null test, keeps only e-filed rows that have no correction row yet. A FormType character
''' is pasted into table or saved-query names and so chooses the table family. Several queries read
''' saved queries that must exist in the database, such as the per-form union queries and
''' qryLastInternetEF.
''' </summary>
Friend Module modQueryDefinitions
    ''' <summary>
    ''' In Jet, + yields Null when either side is Null while &amp; treats Null as empty, and &amp;
    ''' binds looser than +. So a Null surname drops ", " and a Null first name drops its trailing
    ''' space. For example, Surname "Rivera", FirstName Null and MiddleName "A" give "Rivera, A".
    ''' </summary>
    Public Function qryF499R2W2_ComboBox() As String
        Return "SELECT DISTINCTROW tblF499R2W2.F499R2W2ID, tblF499R2W2.SocialSecurityNo, " &
        "[Surname] + ', ' & [FirstName] + ' ' & [MiddleName] AS NameW2 " &
        "FROM tblF499R2W2 LEFT JOIN tblF499R2cW2c ON tblF499R2W2.F499R2W2ID = tblF499R2cW2c.F499R2W2ID " &
        "WHERE(((tblF499R2W2.EFiled) = True) And ((tblF499R2cW2c.F499R2W2ID) Is Null)) " &
        "ORDER BY tblF499R2W2.SocialSecurityNo;"
    End Function

    ''' <summary>
    ''' Lists every correction row with no filter or ordering. The corrected SSN is aliased as
    ''' SocialSecurityNo so callers see the same column name as in the W-2 list. Here the + pairs ',
    ''' ' with FirstNameCorr, so a Null first name also drops the comma.
    ''' </summary>
    Public Function qryF499R2cW2c_ComboBox() As String
        Return "SELECT DISTINCTROW tblF499R2cW2c.F499R2cW2cID, " &
        "tblF499R2cW2c.SocialSecurityNoCorr AS SocialSecurityNo, " &
        "tblF499R2cW2c.SurnameCorr & ', ' + tblF499R2cW2c.FirstNameCorr & ' ' & tblF499R2cW2c.MiddleNameCorr AS NameW2 " &
        "FROM tblF499R2cW2c;"
    End Function

    ''' <summary>
    ''' With FormType "B", the query reads tblF4806B left-joined to tblF4806Bc and keeps e-filed
    ''' payees without a correction, ordered by payee SSN.
    ''' </summary>
    Public Function qryF4806_ComboBox(ByVal FormType As Char) As String
        Return "SELECT DISTINCTROW tblF4806" & FormType & ".F4806ID, tblF4806" & FormType & ".PayeeSocialSecurity, " &
        "tblF4806" & FormType & ".PayeeName FROM tblF4806" & FormType & " LEFT JOIN tblF4806" & FormType & "c ON " &
        "tblF4806" & FormType & ".F4806ID = tblF4806" & FormType & "c.F4806ID WHERE(((tblF4806" & FormType & ".EFiled) = True) And " &
        "((tblF4806" & FormType & "c.F4806ID) Is Null)) ORDER BY tblF4806" & FormType & ".PayeeSocialSecurity;"
    End Function

    ''' <summary>
    ''' This follows the same shape as qryF4806_ComboBox, built over tblF4807 plus FormType and its
    ''' "c" correction table.
    ''' </summary>
    Public Function qryF4807_ComboBox(ByVal FormType As Char) As String
        Return "SELECT DISTINCTROW tblF4807" & FormType & ".F4807ID, tblF4807" & FormType & ".PayeeSocialSecurity, " &
        "tblF4807" & FormType & ".PayeeName FROM tblF4807" & FormType & " LEFT JOIN tblF4807" & FormType & "c ON " &
        "tblF4807" & FormType & ".F4807ID = tblF4807" & FormType & "c.F4807ID WHERE(((tblF4807" & FormType & ".EFiled) = True) And " &
        "((tblF4807" & FormType & "c.F4807ID) Is Null)) ORDER BY tblF4807" & FormType & ".PayeeSocialSecurity;"
    End Function

    ''' <summary>
    ''' Produces one row per EntityID and TypeOfWithholding. Each of the ten paid and ten withheld
    ''' columns is summed first, and the sums are then added. If one column is Null in every row of
    ''' a group, its Sum is Null and that whole total becomes Null. TotalRecords counts only
    ''' non-Null payee SSNs.
    ''' </summary>
    Public Function qryElectronicFiling_F4805(ByVal FormType As Char) As String
        Return "SELECT EntityID, TypeOfWithholding, " &
        "(Sum([F4806Paid01])+Sum([F4806Paid02])+Sum([F4806Paid03])+Sum([F4806Paid04])+Sum([F4806Paid05])+" &
        "Sum([F4806Paid06])+Sum([F4806Paid07])+Sum([F4806Paid08])+Sum([F4806Paid09])+Sum([F4806Paid10]))AS TotalAmountPaid, " &
        "(Sum([F4806With01])+Sum([F4806With02])+Sum([F4806With03])+Sum([F4806With04])+Sum([F4806With05])+" &
        "Sum([F4806With06])+Sum([F4806With07])+Sum([F4806With08])+Sum([F4806With09])+Sum([F4806With10])) AS TotalAmountWith, " &
        "Count(PayeeSocialSecurity) AS TotalRecords FROM qryElectronicFiling_F4806" & FormType & "_Union " &
        "GROUP BY EntityID, TypeOfWithholding"
    End Function

    ''' <summary>
    ''' Reads the F4807 union query. TotalAmountPaid is column 12 alone, and TotalAmountWith adds
    ''' only columns 04 through 10.
    ''' </summary>
    Public Function qryElectronicFiling_F4805_7C(ByVal FormType As Char) As String
        Return "SELECT EntityID, TypeOfWithholding, " &
        "(Sum([F4806Paid12]))AS TotalAmountPaid, " &
        "(Sum([F4806Paid04])+Sum([F4806Paid05])+Sum([F4806Paid06])+Sum([F4806Paid07])+Sum([F4806Paid08])+" &
        "Sum([F4806Paid09])+Sum([F4806Paid10])) AS TotalAmountWith, " &
        "Count(PayeeSocialSecurity) AS TotalRecords FROM qryElectronicFiling_F4807" & FormType & "_Union " &
        "GROUP BY EntityID, TypeOfWithholding"
    End Function

    ''' <summary>
    ''' Returns a single row of grand totals over every tblF499R2W2 row, with no EFiled filter.
    ''' NumberOfRecords counts non-Null IDs.
    ''' </summary>
    Public Function qryElectronicFiling_W2() As String
        Return "SELECT Count(tblF499R2W2.F499R2W2ID) AS NumberOfRecords, " &
               "Sum(tblF499R2W2.CostPensionAnnuity) AS CostPensionAnnuity, Sum(tblF499R2W2.Wages) AS Wages, " &
               "Sum(tblF499R2W2.Commissions) AS Commissions, Sum(tblF499R2W2.Allowances) AS Allowances, " &
               "Sum(tblF499R2W2.Tips) AS Tips, Sum(tblF499R2W2.ReimbursedExpenses) AS ReimbursedExpenses, " &
               "Sum(tblF499R2W2.TaxWithheld) AS TaxWithheld, Sum(tblF499R2W2.RetirementFund) AS RetirementFund, " &
               "Sum(tblF499R2W2.ContCODAPlans) AS ContCODAPlans, Sum(tblF499R2W2.SocSecWages) AS SocSecWages, " &
               "Sum(tblF499R2W2.SocSecTaxWithheld) AS SocSecTaxWithheld, Sum(tblF499R2W2.MedWagesTips) AS MedWagesTips, " &
               "Sum(tblF499R2W2.MedTaxWithheld) AS MedTaxWithheld, Sum(tblF499R2W2.SocSecTips) AS SocSecTips, " &
               "Sum(tblF499R2W2.UncSocSecTaxTips) AS UncSocSecTaxTips, Sum(tblF499R2W2.UncMedTaxTips) AS UncMedTaxTips, " &
               "Sum(tblF499R2W2.SalActNo324) AS SalActNo324, Sum(tblF499R2W2.HIREWagesTips) AS HIREWagesTips " &
               "FROM tblF499R2W2;"
    End Function

    ''' <summary>
    ''' Keeps each of the twenty sums as its own column per EntityID instead of adding them, and
    ''' reads the B union query.
    ''' </summary>
    Public Function qrySummary_F4806B1() As String
        Return "SELECT EntityID," &
        "Sum(F4806Paid01) AS SumOfF4806Paid01, Sum(F4806Paid02) AS SumOfF4806Paid02, " &
        "Sum(F4806Paid03) AS SumOfF4806Paid03, Sum(F4806Paid04) AS SumOfF4806Paid04, " &
        "Sum(F4806Paid05) AS SumOfF4806Paid05, Sum(F4806Paid06) AS SumOfF4806Paid06, " &
        "Sum(F4806Paid07) AS SumOfF4806Paid07, Sum(F4806Paid08) AS SumOfF4806Paid08, " &
        "Sum(F4806Paid09) AS SumOfF4806Paid09, Sum(F4806Paid10) AS SumOfF4806Paid10, " &
        "Sum(F4806With01) AS SumOfF4806With01, Sum(F4806With02) AS SumOfF4806With02, " &
        "Sum(F4806With03) AS SumOfF4806With03, Sum(F4806With04) AS SumOfF4806With04, " &
        "Sum(F4806With05) AS SumOfF4806With05, Sum(F4806With06) AS SumOfF4806With06, " &
        "Sum(F4806With07) AS SumOfF4806With07, Sum(F4806With08) AS SumOfF4806With08, " &
        "Sum(F4806With09) AS SumOfF4806With09, Sum(F4806With10) AS SumOfF4806With10 " &
        "FROM qryElectronicFiling_F4806B_Union GROUP BY EntityID;"
    End Function

    ''' <summary>
    ''' Identical to qrySummary_F4806B1 except that it reads the C union query.
    ''' </summary>
    Public Function qrySummary_F48030() As String
        Return "SELECT EntityID," &
        "Sum(F4806Paid01) AS SumOfF4806Paid01, Sum(F4806Paid02) AS SumOfF4806Paid02, " &
        "Sum(F4806Paid03) AS SumOfF4806Paid03, Sum(F4806Paid04) AS SumOfF4806Paid04, " &
        "Sum(F4806Paid05) AS SumOfF4806Paid05, Sum(F4806Paid06) AS SumOfF4806Paid06, " &
        "Sum(F4806Paid07) AS SumOfF4806Paid07, Sum(F4806Paid08) AS SumOfF4806Paid08, " &
        "Sum(F4806Paid09) AS SumOfF4806Paid09, Sum(F4806Paid10) AS SumOfF4806Paid10, " &
        "Sum(F4806With01) AS SumOfF4806With01, Sum(F4806With02) AS SumOfF4806With02, " &
        "Sum(F4806With03) AS SumOfF4806With03, Sum(F4806With04) AS SumOfF4806With04, " &
        "Sum(F4806With05) AS SumOfF4806With05, Sum(F4806With06) AS SumOfF4806With06, " &
        "Sum(F4806With07) AS SumOfF4806With07, Sum(F4806With08) AS SumOfF4806With08, " &
        "Sum(F4806With09) AS SumOfF4806With09, Sum(F4806With10) AS SumOfF4806With10 " &
        "FROM qryElectronicFiling_F4806C_Union GROUP BY EntityID;"
    End Function

    ''' <summary>
    ''' The inner join keeps only confirmations whose ConfirmationID appears in qryLastInternetEF.
    ''' Doubling single quotes keeps FormType inside the string literal, so "A'B" becomes 'A''B'.
    ''' </summary>
    Public Function qryInternetEFConfirmation(ByVal FormType As String) As String
        Return "SELECT tblEFConfirmation.* " &
        "FROM tblEFConfirmation INNER JOIN qryLastInternetEF ON tblEFConfirmation.ConfirmationID=qryLastInternetEF.ConfirmationID " &
        "WHERE tblEFConfirmation.FormType='" & Replace(FormType, "'", "''") & "'"
    End Function

    ''' <summary>
    ''' Like qryInternetEFConfirmation but without the qryLastInternetEF join, so it returns every
    ''' confirmation of the form type.
    ''' </summary>
    Public Function qryInternetEFConfirmation_All(ByVal FormType As String) As String
        Return "SELECT tblEFConfirmation.* " &
        "FROM tblEFConfirmation WHERE tblEFConfirmation.FormType='" & Replace(FormType, "'", "''") & "'"
    End Function

End Module
