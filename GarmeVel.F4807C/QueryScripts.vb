''' <summary>
''' Supplies SQL text that creates three stored queries over F480.7C data. The uncorrected and
''' corrected queries return the same columns in the same order, each with a literal True or False
''' amended flag and an empty TC_107. That shared layout lets the electronic-filing query combine
''' them with UNION, so that query can only be created after the other two exist.
''' </summary>
Public Class QueryScripts

#Region " Queries "
    ''' <summary>
    ''' Returns forms with no correction row, because the LEFT JOIN to tblF4807Cc plus the Is Null
    ''' test keeps only tblF4807C rows without a match. Payee details come from tblPayees. Since the
    ''' account join is also a LEFT JOIN, a form whose AccountID has no account row still appears,
    ''' with a null BankAcctNumber.
    ''' </summary>
    Public Function qryF4807C_NoCorr() As String

        Return "CREATE PROCEDURE qryF4807C_NoCorr" & _
               " AS SELECT tblF4807C.F4807CID, tblF4807C.EntityID, tblF4807C.PayeeID, tblPayees.Name, " & _
               "tblPayees.SocialSecurityNo, tblPayees.PayeeCode, tblPayees.PayeeAddress1, " & _
               "tblPayees.PayeeAddress2, tblPayees.PayeeCity, tblPayees.PayeeState, tblPayees.PayeeZip, " & _
               "tblPayees.TypeOfBusiness, tblPayeesAccts.AcctNumber AS BankAcctNumber, " & _
               "tblF4807C.optFormDist, tblF4807C.optPlan, tblF4807C.Paid1, tblF4807C.Paid2, " & _
               "tblF4807C.Paid3, tblF4807C.Paid4, tblF4807C.Paid5, tblF4807C.Paid6, tblF4807C.Paid7, " & _
               "tblF4807C.Paid8, tblF4807C.Paid9, tblF4807C.Paid10, tblF4807C.Paid11, tblF4807C.Paid12, " & _
               "tblF4807C.Paid13, tblF4807C.Paid14, tblF4807C.Paid15A, tblF4807C.Paid15B, tblF4807C.Paid15C, " & _
               "tblF4807C.Paid15D, tblF4807C.Paid15E, tblF4807C.DistributionCode, tblF4807C.ControlNo, " & _
               "False AS F4807CAmended, tblF4807C.AmendedDate, '' AS TC_107 " & _
               "FROM ((tblF4807C LEFT JOIN tblF4807Cc ON tblF4807C.F4807CID = tblF4807Cc.F4807CID) " & _
               "INNER JOIN tblPayees ON tblF4807C.PayeeID = tblPayees.PayeeID) " & _
               "LEFT JOIN tblPayeesAccts ON tblF4807C.AccountID = tblPayeesAccts.AcctID " & _
               "WHERE (((tblF4807Cc.F4807CcID) Is Null));"
    End Function

    ''' <summary>
    ''' Returns one row per correction row. Payee, amount and control fields come from tblF4807Cc
    ''' itself, and only EntityID comes from the original form. F4807CAmended is fixed to True.
    ''' </summary>
    Public Function qryF4807C_Corr() As String
        Return "CREATE PROCEDURE qryF4807C_Corr" & _
               " AS SELECT tblF4807Cc.F4807CID, tblF4807C.EntityID, tblF4807Cc.PayeeID, tblF4807Cc.Name, " & _
               "tblF4807Cc.SocialSecurityNo, tblF4807Cc.PayeeCode, tblF4807Cc.PayeeAddress1, " & _
               "tblF4807Cc.PayeeAddress2, tblF4807Cc.PayeeCity, tblF4807Cc.PayeeState, tblF4807Cc.PayeeZip, " & _
               "tblF4807Cc.TypeOfBusiness, tblF4807Cc.BankAcctNumber, tblF4807Cc.optFormDist, " & _
               "tblF4807Cc.optPlan, tblF4807Cc.Paid1, tblF4807Cc.Paid2, tblF4807Cc.Paid3, tblF4807Cc.Paid4, " & _
               "tblF4807Cc.Paid5, tblF4807Cc.Paid6, tblF4807Cc.Paid7, tblF4807Cc.Paid8, tblF4807Cc.Paid9, " & _
               "tblF4807Cc.Paid10, tblF4807Cc.Paid11, tblF4807Cc.Paid12, tblF4807Cc.Paid13, tblF4807Cc.Paid14, " & _
               "tblF4807Cc.Paid15A, tblF4807Cc.Paid15B, tblF4807Cc.Paid15C, tblF4807Cc.Paid15D, tblF4807Cc.Paid15E, " & _
               "tblF4807Cc.DistributionCode, tblF4807Cc.ControlNumber, True AS F4807CAmended, " & _
               "tblF4807Cc.AmendedDate, '' AS TC_107 " & _
               "FROM tblF4807C INNER JOIN tblF4807Cc ON tblF4807C.F4807CID = tblF4807Cc.F4807CID;"
    End Function

    ''' <summary>
    ''' The corrected query comes first, so the combined result takes its column names, such as
    ''' ControlNumber rather than ControlNo. UNION also drops rows that are identical in every
    ''' column.
    ''' </summary>
    Public Function qryF4807C_ElectronicFiling() As String
        Return "CREATE PROCEDURE qryF4807C_ElectronicFiling" & _
               " AS SELECT * FROM(qryF4807C_Corr) UNION SELECT * FROM qryF4807C_NoCorr;"

    End Function

#End Region

End Class
