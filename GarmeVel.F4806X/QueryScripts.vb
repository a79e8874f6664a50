''' <summary>
''' Builds the text of CREATE PROCEDURE statements, in Access SQL, for a chain of saved queries that
''' pick out payee transactions and total them by form line for the four F4806 variants A to D. It
''' also builds year-to-date, exclusion and electronic-filing queries. Each method only assembles
''' and returns a string; nothing here opens a connection or runs SQL. Data moves from qryProviders
''' and qryTransactions into the per-form _Trans queries, which decide whether each transaction
''' belongs. The _Master queries then sum its detail lines, and _Detail and _Transfer regroup that
''' output by caption or spread it into numbered line columns. Because the queries read each other
''' by name, the ones a query reads must exist in the database before it is run.
''' </summary>
Public Class QueryScripts

#Region " F4806A_Detail "

    ''' <summary>
    ''' Builds qryF4806A_Detail. It reads qryF4806A_Master, which has one row per transaction and
    ''' payment type, and finds each row's form line through tblTypeOfPmtInfo.LineNumberA. It then
    ''' joins tblF4806ACaption to attach that line's caption number and description. The B, C and D
    ''' versions below repeat this shape, each with its own _Master query, LineNumber column and
    ''' caption table.
    ''' </summary>
    Public Function qryF4806A_DetailScript() As String
        ' Each Append fragment ends in a space or a comma because StringBuilder adds no separator.
        ' Dropping a trailing space would fuse the last word of one fragment with the first word
        ' of the next, and the SQL would no longer parse.
        Dim SQLStr As New System.Text.StringBuilder

        SQLStr.Append("CREATE PROCEDURE qryF4806A_Detail AS ")
        SQLStr.Append("SELECT qryF4806A_Master.PayeeID, qryF4806A_Master.EntityID, qryF4806A_Master.Name, qryF4806A_Master.SocialSecurityNO, ")
        SQLStr.Append("qryF4806A_Master.PayeeCode, qryF4806A_Master.PayeeAddress1, qryF4806A_Master.PayeeAddress2, qryF4806A_Master.PayeeCity, ")
        SQLStr.Append("qryF4806A_Master.PayeeState, qryF4806A_Master.PayeeZip, qryF4806A_Master.PayeePhone, qryF4806A_Master.TypeOfBusiness, ")
        SQLStr.Append("qryF4806A_Master.TypeOfEntity, qryF4806A_Master.Engaged, qryF4806A_Master.Residency, qryF4806A_Master.Citizenship, ")
        SQLStr.Append("qryF4806A_Master.ControlNumberID, qryF4806A_Master.AcctNumber, tblF4806ACaption.CaptionNumber, ")
        ' The amounts are summed a second time here, so _Master rows that share a caption collapse
        ' into one row. To collapse, they must also share payee, control number, account and void
        ' flags. Example: two transactions for one payee on caption 1, billed 300 and 200, give a
        ' single row with AmountBilled 500.
        SQLStr.Append("tblF4806ACaption.CaptionDescription, Sum(qryF4806A_Master.AmountBilled) AS AmountBilled, Sum(qryF4806A_Master.AmountWithheld) AS AmountWithheld, ")
        SQLStr.Append("qryF4806A_Master.TransVoid, qryF4806A_Master.TransVoidCredit ")
        ' The join to tblTypeOfPmtInfo needs both TypeOfBusiness and TypeOfPmtID to match. A
        ' _Master row whose pair has no entry there is dropped by the inner join and never reaches
        ' this result. The same happens to a row whose LineNumberA has no caption row.
        SQLStr.Append("FROM (qryF4806A_Master INNER JOIN tblTypeOfPmtInfo ON (qryF4806A_Master.TypeOfBusiness = tblTypeOfPmtInfo.TypeOfBusiness) AND ")
        SQLStr.Append("(qryF4806A_Master.TypeOfPmtID = tblTypeOfPmtInfo.TypeOfPmtID)) INNER JOIN tblF4806ACaption ON ")
        SQLStr.Append("tblTypeOfPmtInfo.LineNumberA = tblF4806ACaption.CaptionNumber ")
        ' Access SQL requires every non-aggregated SELECT column to appear in GROUP BY, so a
        ' column added above must be added here too. Keeping TransVoid and TransVoidCredit in the
        ' key holds voided and live amounts on separate rows rather than summing them together.
        SQLStr.Append("GROUP BY qryF4806A_Master.PayeeID, qryF4806A_Master.EntityID, qryF4806A_Master.Name, qryF4806A_Master.SocialSecurityNO, ")
        SQLStr.Append("qryF4806A_Master.PayeeCode, qryF4806A_Master.PayeeAddress1, qryF4806A_Master.PayeeAddress2, qryF4806A_Master.PayeeCity, ")
        SQLStr.Append("qryF4806A_Master.PayeeState, qryF4806A_Master.PayeeZip, qryF4806A_Master.PayeePhone, qryF4806A_Master.TypeOfBusiness, ")
        SQLStr.Append("qryF4806A_Master.TypeOfEntity, qryF4806A_Master.Engaged, qryF4806A_Master.Residency, qryF4806A_Master.Citizenship, ")
        SQLStr.Append("qryF4806A_Master.ControlNumberID, qryF4806A_Master.AcctNumber, tblF4806ACaption.CaptionNumber, ")
        SQLStr.Append("tblF4806ACaption.CaptionDescription, qryF4806A_Master.TransVoid, qryF4806A_Master.TransVoidCredit;")

        Return SQLStr.ToString
    End Function

#End Region

#Region " F4806B_Detail "

    ''' <summary>
    ''' B variant of the Detail query. It reads qryF4806B_Master and maps each row through
    ''' LineNumberB to tblF4806BCaption. The grouping and the dropping of unmatched lines work
    ''' exactly as in the A version.
    ''' </summary>
    Public Function qryF4806B_DetailScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806B_Detail AS ")
        SQLStr.Append("SELECT qryF4806B_Master.PayeeID, qryF4806B_Master.EntityID, qryF4806B_Master.Name, qryF4806B_Master.SocialSecurityNo, ")
        SQLStr.Append("qryF4806B_Master.PayeeCode, qryF4806B_Master.PayeeAddress1, qryF4806B_Master.PayeeAddress2, qryF4806B_Master.PayeeCity, ")
        SQLStr.Append("qryF4806B_Master.PayeeState, qryF4806B_Master.PayeeZip, qryF4806B_Master.PayeePhone, qryF4806B_Master.TypeOfBusiness, ")
        SQLStr.Append("qryF4806B_Master.TypeOfEntity, qryF4806B_Master.Engaged, qryF4806B_Master.Residency, qryF4806B_Master.Citizenship, ")
        SQLStr.Append("qryF4806B_Master.ControlNumberID, qryF4806B_Master.AcctNumber, tblF4806BCaption.CaptionNumber, ")
        SQLStr.Append("tblF4806BCaption.CaptionDescription, Sum(qryF4806B_Master.AmountBilled) AS AmountBilled, Sum(qryF4806B_Master.AmountWithheld) AS AmountWithheld, ")
        SQLStr.Append("qryF4806B_Master.TransVoid, qryF4806B_Master.TransVoidCredit ")
        SQLStr.Append("FROM (qryF4806B_Master INNER JOIN tblTypeOfPmtInfo ON (qryF4806B_Master.TypeOfBusiness = tblTypeOfPmtInfo.TypeOfBusiness) AND ")
        SQLStr.Append("(qryF4806B_Master.TypeOfPmtID = tblTypeOfPmtInfo.TypeOfPmtID)) INNER JOIN tblF4806BCaption ON ")
        SQLStr.Append("tblTypeOfPmtInfo.LineNumberB = tblF4806BCaption.CaptionNumber ")
        SQLStr.Append("GROUP BY qryF4806B_Master.PayeeID, qryF4806B_Master.EntityID, qryF4806B_Master.Name, qryF4806B_Master.SocialSecurityNo, ")
        SQLStr.Append("qryF4806B_Master.PayeeCode, qryF4806B_Master.PayeeAddress1, qryF4806B_Master.PayeeAddress2, qryF4806B_Master.PayeeCity, ")
        SQLStr.Append("qryF4806B_Master.PayeeState, qryF4806B_Master.PayeeZip, qryF4806B_Master.PayeePhone, qryF4806B_Master.TypeOfBusiness, ")
        SQLStr.Append("qryF4806B_Master.TypeOfEntity, qryF4806B_Master.Engaged, qryF4806B_Master.Residency, qryF4806B_Master.Citizenship, ")
        SQLStr.Append("qryF4806B_Master.ControlNumberID, qryF4806B_Master.AcctNumber, tblF4806BCaption.CaptionNumber, ")
        SQLStr.Append("tblF4806BCaption.CaptionDescription, qryF4806B_Master.TransVoid, qryF4806B_Master.TransVoidCredit;")
        Return SQLStr.ToString
    End Function

#End Region

#Region " F4806C_Detail "

    ''' <summary>
    ''' C variant of the Detail query. It reads qryF4806C_Master, which holds only payees whose
    ''' Engaged flag is False, and maps lines through LineNumberC to tblF4806CCaption.
    ''' </summary>
    Public Function qryF4806C_DetailScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806C_Detail AS ")
        SQLStr.Append("SELECT qryF4806C_Master.PayeeID, qryF4806C_Master.EntityID, qryF4806C_Master.Name, qryF4806C_Master.SocialSecurityNo, ")
        SQLStr.Append("qryF4806C_Master.PayeeCode, qryF4806C_Master.PayeeAddress1, qryF4806C_Master.PayeeAddress2, qryF4806C_Master.PayeeCity, ")
        SQLStr.Append("qryF4806C_Master.PayeeState, qryF4806C_Master.PayeeZip, qryF4806C_Master.PayeePhone, qryF4806C_Master.TypeOfBusiness, ")
        SQLStr.Append("qryF4806C_Master.TypeOfEntity, qryF4806C_Master.Engaged, qryF4806C_Master.Residency, qryF4806C_Master.Citizenship, ")
        SQLStr.Append("qryF4806C_Master.ControlNumberID, qryF4806C_Master.AcctNumber, tblF4806CCaption.CaptionNumber, ")
        SQLStr.Append("tblF4806CCaption.CaptionDescription, Sum(qryF4806C_Master.AmountBilled) AS AmountBilled, Sum(qryF4806C_Master.AmountWithheld) AS AmountWithheld, ")
        SQLStr.Append("qryF4806C_Master.TransVoid, qryF4806C_Master.TransVoidCredit ")
        SQLStr.Append("FROM (qryF4806C_Master INNER JOIN tblTypeOfPmtInfo ON (qryF4806C_Master.TypeOfBusiness = tblTypeOfPmtInfo.TypeOfBusiness) AND ")
        SQLStr.Append("(qryF4806C_Master.TypeOfPmtID = tblTypeOfPmtInfo.TypeOfPmtID)) INNER JOIN tblF4806CCaption ON ")
        SQLStr.Append("tblTypeOfPmtInfo.LineNumberC = tblF4806CCaption.CaptionNumber ")
        SQLStr.Append("GROUP BY qryF4806C_Master.PayeeID, qryF4806C_Master.EntityID, qryF4806C_Master.Name, qryF4806C_Master.SocialSecurityNo, ")
        SQLStr.Append("qryF4806C_Master.PayeeCode, qryF4806C_Master.PayeeAddress1, qryF4806C_Master.PayeeAddress2, qryF4806C_Master.PayeeCity, ")
        SQLStr.Append("qryF4806C_Master.PayeeState, qryF4806C_Master.PayeeZip, qryF4806C_Master.PayeePhone, qryF4806C_Master.TypeOfBusiness, ")
        SQLStr.Append("qryF4806C_Master.TypeOfEntity, qryF4806C_Master.Engaged, qryF4806C_Master.Residency, qryF4806C_Master.Citizenship, ")
        SQLStr.Append(" qryF4806C_Master.ControlNumberID, qryF4806C_Master.AcctNumber, tblF4806CCaption.CaptionNumber, ")
        SQLStr.Append("tblF4806CCaption.CaptionDescription, qryF4806C_Master.TransVoid, qryF4806C_Master.TransVoidCredit;")
        Return SQLStr.ToString
    End Function

#End Region

#Region " F4806D_Detail "

    ''' <summary>
    ''' D variant of the Detail query, reading qryF4806D_Master and mapping through LineNumberD to
    ''' tblF4806DCaption. The two join conditions are written in the opposite order from A to C.
    ''' This does not change the result, because both conditions must hold.
    ''' </summary>
    Public Function qryF4806D_DetailScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806D_Detail AS ")
        SQLStr.Append("SELECT qryF4806D_Master.PayeeID, qryF4806D_Master.EntityID, qryF4806D_Master.Name, qryF4806D_Master.SocialSecurityNO, ")
        SQLStr.Append("qryF4806D_Master.PayeeCode, qryF4806D_Master.PayeeAddress1, qryF4806D_Master.PayeeAddress2, qryF4806D_Master.PayeeCity, ")
        SQLStr.Append("qryF4806D_Master.PayeeState, qryF4806D_Master.PayeeZip, qryF4806D_Master.PayeePhone, qryF4806D_Master.TypeOfBusiness, ")
        SQLStr.Append("qryF4806D_Master.TypeOfEntity, qryF4806D_Master.Engaged, qryF4806D_Master.Residency, qryF4806D_Master.Citizenship, ")
        SQLStr.Append("qryF4806D_Master.ControlNumberID, qryF4806D_Master.AcctNumber, tblF4806DCaption.CaptionNumber, ")
        SQLStr.Append("tblF4806DCaption.CaptionDescription, Sum(qryF4806D_Master.AmountBilled) AS AmountBilled, Sum(qryF4806D_Master.AmountWithheld) AS AmountWithheld, ")
        SQLStr.Append("qryF4806D_Master.TransVoid, qryF4806D_Master.TransVoidCredit ")
        SQLStr.Append("FROM (qryF4806D_Master INNER JOIN tblTypeOfPmtInfo ON (qryF4806D_Master.TypeOfPmtID=tblTypeOfPmtInfo.TypeOfPmtID) AND ")
        SQLStr.Append("(qryF4806D_Master.TypeOfBusiness=tblTypeOfPmtInfo.TypeOfBusiness)) INNER JOIN tblF4806DCaption ON ")
        SQLStr.Append("tblTypeOfPmtInfo.LineNumberD = tblF4806DCaption.CaptionNumber ")
        SQLStr.Append("GROUP BY qryF4806D_Master.PayeeID, qryF4806D_Master.EntityID, qryF4806D_Master.Name, qryF4806D_Master.SocialSecurityNO, ")
        SQLStr.Append("qryF4806D_Master.PayeeCode, qryF4806D_Master.PayeeAddress1, qryF4806D_Master.PayeeAddress2, qryF4806D_Master.PayeeCity, ")
        SQLStr.Append("qryF4806D_Master.PayeeState, qryF4806D_Master.PayeeZip, qryF4806D_Master.PayeePhone, qryF4806D_Master.TypeOfBusiness, ")
        SQLStr.Append("qryF4806D_Master.TypeOfEntity, qryF4806D_Master.Engaged, qryF4806D_Master.Residency, qryF4806D_Master.Citizenship, ")
        SQLStr.Append("qryF4806D_Master.ControlNumberID, qryF4806D_Master.AcctNumber, tblF4806DCaption.CaptionNumber, ")
        SQLStr.Append("tblF4806DCaption.CaptionDescription, qryF4806D_Master.TransVoid, qryF4806D_Master.TransVoidCredit;")

        Return SQLStr.ToString
    End Function

#End Region

#Region " F4806A_Master "

    ''' <summary>
    ''' Builds qryF4806A_Master, the per-transaction layer between qryF4806A_Trans and the Detail
    ''' and Transfer queries. It attaches provider fields from qryProviders to each qualifying
    ''' transaction. It then sums tblTransDetail amounts per transaction and TypeOfPmtID, so a
    ''' transaction with three detail lines of two payment types yields two rows.
    ''' </summary>
    Public Function qryF4806A_MasterScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        ' Detail and Transfer read this query by the name given here, and they use its
        ' TypeOfPmtID, TypeOfBusiness, AcctID, TransVoid and amount alias columns. Renaming the
        ' procedure or any of those columns means changing those queries as well.
        SQLStr.Append("CREATE PROCEDURE qryF4806A_Master AS ")
        SQLStr.Append("SELECT qryProviders.PayeeID, qryProviders.EntityID, qryProviders.Name, qryProviders.SocialSecurityNO, ")
        SQLStr.Append("qryProviders.PayeeCode, qryProviders.PayeeAddress1, qryProviders.PayeeAddress2, qryProviders.PayeeCity, ")
        SQLStr.Append("qryProviders.PayeeState, qryProviders.PayeeZip, qryProviders.PayeePhone, qryProviders.TypeOfBusiness, ")
        SQLStr.Append("qryProviders.TypeOfEntity, qryProviders.Engaged, qryProviders.Residency, qryProviders.Citizenship, ")
        SQLStr.Append("qryF4806A_Trans.ControlNumberID, qryF4806A_Trans.TransID, tblTransDetail.TypeOfPmtID, qryF4806A_Trans.CheckNumber, ")
        SQLStr.Append("qryF4806A_Trans.TransDate, qryF4806A_Trans.TransDescription, qryF4806A_Trans.AcctNumber, qryF4806A_Trans.AcctID, qryF4806A_Trans.VendorNumber, qryF4806A_Trans.MunID, ")
        SQLStr.Append("qryF4806A_Trans.ProjNumber, qryF4806A_Trans.InvoiceNumber, qryF4806A_Trans.TransVoid, qryF4806A_Trans.TransVoidCredit, ")
        SQLStr.Append("Sum(tblTransDetail.AmountBilled) AS AmountBilled, Sum(tblTransDetail.AmountWithheld) AS AmountWithheld ")
        ' Both joins are inner joins. A transaction whose payee is missing from qryProviders
        ' produces no row. So does a transaction that has no detail lines in tblTransDetail.
        SQLStr.Append("FROM (qryF4806A_Trans INNER JOIN tblTransDetail ON qryF4806A_Trans.TransID = tblTransDetail.TransID) INNER JOIN qryProviders ON ")
        SQLStr.Append("qryF4806A_Trans.PayeeID = qryProviders.PayeeID ")
        ' Include comes from qryF4806A_Trans and is True only when every detail line of the
        ' transaction maps to a positive LineNumberA. A transaction with even one unmapped line is
        ' left out entirely; it is not reported in part.
        SQLStr.Append("WHERE(((qryF4806A_Trans.Include) = True)) ")
        SQLStr.Append("GROUP BY qryProviders.PayeeID, qryProviders.EntityID, qryProviders.Name, qryProviders.SocialSecurityNO, ")
        SQLStr.Append("qryProviders.PayeeCode, qryProviders.PayeeAddress1, qryProviders.PayeeAddress2, qryProviders.PayeeCity, ")
        SQLStr.Append("qryProviders.PayeeState, qryProviders.PayeeZip, qryProviders.PayeePhone, qryProviders.TypeOfBusiness, ")
        SQLStr.Append("qryProviders.TypeOfEntity, qryProviders.Engaged, qryProviders.Residency, qryProviders.Citizenship, ")
        SQLStr.Append("qryF4806A_Trans.ControlNumberID, qryF4806A_Trans.TransID, tblTransDetail.TypeOfPmtID, qryF4806A_Trans.CheckNumber, ")
        SQLStr.Append("qryF4806A_Trans.TransDate, qryF4806A_Trans.TransDescription, qryF4806A_Trans.AcctNumber, qryF4806A_Trans.AcctID, qryF4806A_Trans.VendorNumber, qryF4806A_Trans.MunID, ")
        SQLStr.Append("qryF4806A_Trans.ProjNumber, qryF4806A_Trans.InvoiceNumber, qryF4806A_Trans.TransVoid, qryF4806A_Trans.TransVoidCredit ")
        ' Engaged is part of the GROUP BY key, so this HAVING acts as a plain row filter: only
        ' payees with Engaged True reach form A. The C master applies the opposite test.
        SQLStr.Append("HAVING (((qryProviders.Engaged)=True));")
        Return SQLStr.ToString
    End Function

#End Region

#Region " F4806B_Master "

    ''' <summary>
    ''' B variant of the master query. On top of the A shape, it joins tblTransactions again on
    ''' TransID to read TransGroupID. It also returns TransGroupName and a constant column B111.
    ''' </summary>
    Public Function qryF4806B_MasterScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806B_Master AS ")
        SQLStr.Append(" SELECT qryProviders.PayeeID, qryProviders.EntityID, qryProviders.Name, qryProviders.SocialSecurityNo, ")
        SQLStr.Append("qryProviders.PayeeCode, qryProviders.PayeeAddress1, qryProviders.PayeeAddress2, qryProviders.PayeeCity, ")
        SQLStr.Append("qryProviders.PayeeState, qryProviders.PayeeZip, qryProviders.PayeePhone, qryProviders.TypeOfBusiness, ")
        SQLStr.Append("qryProviders.TypeOfEntity, qryProviders.Engaged, qryProviders.Residency, qryProviders.Citizenship, ")
        SQLStr.Append("qryF4806B_Trans.ControlNumberID, qryF4806B_Trans.TransID, tblTransDetail.TypeOfPmtID, qryF4806B_Trans.CheckNumber, ")
        SQLStr.Append("qryF4806B_Trans.TransDate, qryF4806B_Trans.TransDescription, qryF4806B_Trans.AcctNumber, qryF4806B_Trans.AcctID, qryF4806B_Trans.VendorNumber, qryF4806B_Trans.MunID, ")
        SQLStr.Append("qryF4806B_Trans.ProjNumber, qryF4806B_Trans.InvoiceNumber, qryF4806B_Trans.TransVoid, qryF4806B_Trans.TransVoidCredit, ")
        SQLStr.Append("Sum(tblTransDetail.AmountBilled) AS AmountBilled, Sum(tblTransDetail.AmountWithheld) AS AmountWithheld, tblTransGroups.TransGroupName, ")
        ' B111 is a fixed 0 on every row and is not read from any table.
        SQLStr.Append("0 AS B111 ")
        SQLStr.Append(" FROM (tblTransactions INNER JOIN ((qryF4806B_Trans INNER JOIN tblTransDetail ON qryF4806B_Trans.TransID = tblTransDetail.TransID) ")
        SQLStr.Append("INNER JOIN qryProviders ON qryF4806B_Trans.PayeeID = qryProviders.PayeeID) ON ")
        ' tblTransGroups is left joined, so a transaction with no group, or with a TransGroupID
        ' that has no group row, still appears, with TransGroupName Null. TransGroupName must stay
        ' in the GROUP BY list below because it is not aggregated.
        SQLStr.Append("(tblTransactions.TransID = tblTransDetail.TransID) AND (tblTransactions.TransID = qryF4806B_Trans.TransID)) LEFT JOIN tblTransGroups ON tblTransactions.TransGroupID = tblTransGroups.TransGroupID ")
        SQLStr.Append("WHERE(((qryF4806B_Trans.Include) = True)) ")
        SQLStr.Append(" GROUP BY qryProviders.PayeeID, qryProviders.EntityID, qryProviders.Name, qryProviders.SocialSecurityNo, ")
        SQLStr.Append("qryProviders.PayeeCode, qryProviders.PayeeAddress1, qryProviders.PayeeAddress2, qryProviders.PayeeCity, ")
        SQLStr.Append("qryProviders.PayeeState, qryProviders.PayeeZip, qryProviders.PayeePhone, qryProviders.TypeOfBusiness, ")
        SQLStr.Append("qryProviders.TypeOfEntity, qryProviders.Engaged, qryProviders.Residency, qryProviders.Citizenship, ")
        SQLStr.Append("qryF4806B_Trans.ControlNumberID, qryF4806B_Trans.TransID, tblTransDetail.TypeOfPmtID, qryF4806B_Trans.CheckNumber, ")
        SQLStr.Append("qryF4806B_Trans.TransDate, qryF4806B_Trans.TransDescription, qryF4806B_Trans.AcctNumber, qryF4806B_Trans.AcctID, qryF4806B_Trans.VendorNumber, qryF4806B_Trans.MunID, ")
        SQLStr.Append("qryF4806B_Trans.ProjNumber, qryF4806B_Trans.InvoiceNumber, qryF4806B_Trans.TransVoid, qryF4806B_Trans.TransVoidCredit, tblTransGroups.TransGroupName ")
        SQLStr.Append(" HAVING (((qryProviders.Engaged)=True)); ")
        Return SQLStr.ToString
    End Function

#End Region

#Region " F4806C_Master "

    ''' <summary>
    ''' C variant of the master query. It uses the same joins and sums as A and reads
    ''' qryF4806C_Trans.
    ''' </summary>
    Public Function qryF4806C_MasterScript() As String

        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806C_Master AS ")
        SQLStr.Append("SELECT qryProviders.PayeeID, qryProviders.EntityID, qryProviders.Name, qryProviders.SocialSecurityNO, ")
        SQLStr.Append("qryProviders.PayeeCode, qryProviders.PayeeAddress1, qryProviders.PayeeAddress2, qryProviders.PayeeCity, ")
        SQLStr.Append("qryProviders.PayeeState, qryProviders.PayeeZip, qryProviders.PayeePhone, qryProviders.TypeOfBusiness, ")
        SQLStr.Append("qryProviders.TypeOfEntity, qryProviders.Engaged, qryProviders.Residency, qryProviders.Citizenship, ")
        SQLStr.Append("qryF4806C_Trans.ControlNumberID, qryF4806C_Trans.TransID, tblTransDetail.TypeOfPmtID, qryF4806C_Trans.CheckNumber, ")
        SQLStr.Append("qryF4806C_Trans.TransDate, qryF4806C_Trans.TransDescription, qryF4806C_Trans.AcctNumber, qryF4806C_Trans.AcctID, qryF4806C_Trans.VendorNumber, qryF4806C_Trans.MunID, ")
        SQLStr.Append("qryF4806C_Trans.ProjNumber, qryF4806C_Trans.InvoiceNumber, qryF4806C_Trans.TransVoid, qryF4806C_Trans.TransVoidCredit, ")
        SQLStr.Append("Sum(tblTransDetail.AmountBilled) AS AmountBilled, Sum(tblTransDetail.AmountWithheld) AS AmountWithheld ")
        SQLStr.Append("FROM (qryF4806C_Trans INNER JOIN tblTransDetail ON qryF4806C_Trans.TransID = tblTransDetail.TransID) INNER JOIN qryProviders ON ")
        SQLStr.Append("qryF4806C_Trans.PayeeID = qryProviders.PayeeID ")
        SQLStr.Append("WHERE(((qryF4806C_Trans.Include) = True)) ")
        SQLStr.Append("GROUP BY qryProviders.PayeeID, qryProviders.EntityID, qryProviders.Name, qryProviders.SocialSecurityNO, ")
        SQLStr.Append("qryProviders.PayeeCode, qryProviders.PayeeAddress1, qryProviders.PayeeAddress2, qryProviders.PayeeCity, ")
        SQLStr.Append("qryProviders.PayeeState, qryProviders.PayeeZip, qryProviders.PayeePhone, qryProviders.TypeOfBusiness, ")
        SQLStr.Append("qryProviders.TypeOfEntity, qryProviders.Engaged, qryProviders.Residency, qryProviders.Citizenship, ")
        SQLStr.Append("qryF4806C_Trans.ControlNumberID, qryF4806C_Trans.TransID, tblTransDetail.TypeOfPmtID, qryF4806C_Trans.CheckNumber, ")
        SQLStr.Append("qryF4806C_Trans.TransDate, qryF4806C_Trans.TransDescription, qryF4806C_Trans.AcctNumber, qryF4806C_Trans.AcctID, qryF4806C_Trans.VendorNumber, qryF4806C_Trans.MunID, ")
        SQLStr.Append("qryF4806C_Trans.ProjNumber, qryF4806C_Trans.InvoiceNumber, qryF4806C_Trans.TransVoid, qryF4806C_Trans.TransVoidCredit ")
        ' Unlike the A, B and D masters, this keeps only payees whose Engaged flag is False. For
        ' any one payee, this filter and theirs cannot both pass.
        SQLStr.Append("HAVING (((qryProviders.Engaged)=False));")
        Return SQLStr.ToString

    End Function

#End Region

#Region " F4806D_Master "

    ''' <summary>
    ''' D variant of the master query. It has the same shape as A, reads qryF4806D_Trans, and keeps
    ''' only payees whose Engaged flag is True.
    ''' </summary>
    Public Function qryF4806D_MasterScript() As String

        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806D_Master AS ")
        SQLStr.Append("SELECT qryProviders.PayeeID, qryProviders.EntityID, qryProviders.Name, qryProviders.SocialSecurityNO, ")
        SQLStr.Append("qryProviders.PayeeCode, qryProviders.PayeeAddress1, qryProviders.PayeeAddress2, qryProviders.PayeeCity, ")
        SQLStr.Append("qryProviders.PayeeState, qryProviders.PayeeZip, qryProviders.PayeePhone, qryProviders.TypeOfBusiness, ")
        SQLStr.Append("qryProviders.TypeOfEntity, qryProviders.Engaged, qryProviders.Residency, qryProviders.Citizenship, ")
        SQLStr.Append("qryF4806D_Trans.ControlNumberID, qryF4806D_Trans.TransID, tblTransDetail.TypeOfPmtID, qryF4806D_Trans.CheckNumber, ")
        SQLStr.Append("qryF4806D_Trans.TransDate, qryF4806D_Trans.TransDescription, qryF4806D_Trans.AcctNumber, qryF4806D_Trans.AcctID, qryF4806D_Trans.VendorNumber, qryF4806D_Trans.MunID, ")
        SQLStr.Append("qryF4806D_Trans.ProjNumber, qryF4806D_Trans.InvoiceNumber, qryF4806D_Trans.TransVoid, qryF4806D_Trans.TransVoidCredit, ")
        SQLStr.Append("Sum(tblTransDetail.AmountBilled) AS AmountBilled, Sum(tblTransDetail.AmountWithheld) AS AmountWithheld ")
        SQLStr.Append("FROM (qryF4806D_Trans INNER JOIN tblTransDetail ON qryF4806D_Trans.TransID = tblTransDetail.TransID) INNER JOIN qryProviders ON ")
        SQLStr.Append("qryF4806D_Trans.PayeeID = qryProviders.PayeeID ")
        SQLStr.Append("WHERE(((qryF4806D_Trans.Include) = True)) ")
        SQLStr.Append("GROUP BY qryProviders.PayeeID, qryProviders.EntityID, qryProviders.Name, qryProviders.SocialSecurityNO, ")
        SQLStr.Append("qryProviders.PayeeCode, qryProviders.PayeeAddress1, qryProviders.PayeeAddress2, qryProviders.PayeeCity, ")
        SQLStr.Append("qryProviders.PayeeState, qryProviders.PayeeZip, qryProviders.PayeePhone, qryProviders.TypeOfBusiness, ")
        SQLStr.Append("qryProviders.TypeOfEntity, qryProviders.Engaged, qryProviders.Residency, qryProviders.Citizenship, ")
        SQLStr.Append("qryF4806D_Trans.ControlNumberID, qryF4806D_Trans.TransID, tblTransDetail.TypeOfPmtID, qryF4806D_Trans.CheckNumber, ")
        SQLStr.Append("qryF4806D_Trans.TransDate, qryF4806D_Trans.TransDescription, qryF4806D_Trans.AcctNumber, qryF4806D_Trans.AcctID, qryF4806D_Trans.VendorNumber, qryF4806D_Trans.MunID, ")
        SQLStr.Append("qryF4806D_Trans.ProjNumber, qryF4806D_Trans.InvoiceNumber, qryF4806D_Trans.TransVoid, qryF4806D_Trans.TransVoidCredit ")
        SQLStr.Append("HAVING (((qryProviders.Engaged)=True));")
        Return SQLStr.ToString

    End Function

#End Region

#Region " F4806A_Trans "

    ''' <summary>
    ''' Builds qryF4806A_Trans, which decides which transactions belong on form A. It joins each
    ''' detail line to tblTypeOfPmtInfo through the payee's TypeOfBusiness and the line's
    ''' TypeOfPmtID, and keeps only lines with LineNumberA above 0. It also requires the transaction
    ''' to be registered and the payee's withheld total for that transaction type to be 0. It
    ''' returns one row per transaction, carrying the count of lines that survived.
    ''' </summary>
    Public Function qryF4806A_TransScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806A_Trans AS ")
        SQLStr.Append("SELECT qryProviders.EntityID, qryProviders.PayeeID, qryTransactions.ControlNumberID, ")
        SQLStr.Append("qryTransactions.TransID, qryTransactions.TypeOfTransID, qryTransactions.CheckNumber, ")
        SQLStr.Append("qryTransactions.TransDate, qryTransactions.TransDescription, qryTransactions.AcctNumber, qryTransactions.AcctID,")
        SQLStr.Append("qryTransactions.VendorNumber, qryTransactions.MunID, qryTransactions.ProjNumber, ")
        SQLStr.Append("qryTransactions.InvoiceNumber, qryTransactions.TransVoid, qryTransactions.TransVoidCredit, ")
        ' TypeOfPmtCount counts the detail lines that survived the joins and the WHERE clause.
        ' CountDet, from qryTransactions, counts every detail line of the transaction. Example: 3
        ' lines of which 2 have LineNumberA above 0 give TypeOfPmtCount 2 and CountDet 3, so
        ' Include is False. If all 3 map, Include is True.
        SQLStr.Append("Count(tblTransDetail.TypeOfPmtID) AS TypeOfPmtCount, qryTransactions.CountDet, ")
        ' The bracketed names refer to the TypeOfPmtCount alias defined just before and to
        ' CountDet. CountDet can be compared here because it is in the GROUP BY list.
        SQLStr.Append("IIf([TypeOfPmtCount]=[CountDet],True,False) AS Include ")
        ' qryProviders is joined on PayeeID = ProviderID, so transactions of inactive payees never
        ' enter. qryTransactionsWithSummary has at most one row per ProviderID and TypeOfTransID,
        ' so joining on that pair adds SumOfAmountWithheld without multiplying detail rows. Where
        ' a payee and type have no summary row, their transactions drop out.
        SQLStr.Append("FROM ((tblTransDetail INNER JOIN (qryProviders INNER JOIN qryTransactions ON qryProviders.PayeeID = qryTransactions.ProviderID) ON ")
        SQLStr.Append("tblTransDetail.TransID = qryTransactions.TransID) INNER JOIN tblTypeOfPmtInfo ON ")
        SQLStr.Append("(qryProviders.TypeOfBusiness = tblTypeOfPmtInfo.TypeOfBusiness) AND ")
        SQLStr.Append("(tblTransDetail.TypeOfPmtID = tblTypeOfPmtInfo.TypeOfPmtID)) INNER JOIN qryTransactionsWithSummary ON")
        SQLStr.Append("(qryTransactions.ProviderID = qryTransactionsWithSummary.ProviderID) AND ")
        SQLStr.Append("(qryTransactions.TypeOfTransID = qryTransactionsWithSummary.TypeOfTransID) ")
        ' SumOfAmountWithheld is the payee's total over all registered, non-void transactions of
        ' the same TypeOfTransID, not just this transaction. Example: two such transactions
        ' withholding 0 and 25 sum to 25. Neither then qualifies for A or D, but both can qualify
        ' for B.
        SQLStr.Append("WHERE (((tblTypeOfPmtInfo.LineNumberA)>0) AND ((qryTransactionsWithSummary.SumOfAmountWithheld)=0) ")
        SQLStr.Append("AND ((qryTransactions.TransRegister)=True)) ")
        SQLStr.Append("GROUP BY qryProviders.EntityID, qryProviders.PayeeID, qryTransactions.ControlNumberID, ")
        SQLStr.Append("qryTransactions.TransID, qryTransactions.TypeOfTransID, qryTransactions.CheckNumber, ")
        SQLStr.Append("qryTransactions.TransDate, qryTransactions.TransDescription, qryTransactions.AcctNumber, qryTransactions.AcctID, ")
        SQLStr.Append("qryTransactions.VendorNumber, qryTransactions.MunID, qryTransactions.ProjNumber, ")
        SQLStr.Append("qryTransactions.InvoiceNumber, qryTransactions.TransVoid, qryTransactions.TransVoidCredit, ")
        SQLStr.Append("qryTransactions.CountDet;")

        Return SQLStr.ToString
    End Function

#End Region

#Region " F4806B_Trans "

    ''' <summary>
    ''' B variant of the transaction filter. It uses the same joins and Include test as A. It tests
    ''' LineNumberB instead and requires the payee's withheld total for the transaction type to be
    ''' above 0.
    ''' </summary>
    Public Function qryF4806B_TransScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806B_Trans AS ")
        SQLStr.Append("SELECT qryProviders.EntityID, qryProviders.PayeeID, qryTransactions.ControlNumberID, ")
        SQLStr.Append("qryTransactions.TransID, qryTransactions.TypeOfTransID, qryTransactions.CheckNumber, ")
        SQLStr.Append("qryTransactions.TransDate, qryTransactions.TransDescription, qryTransactions.AcctNumber, qryTransactions.AcctID, qryTransactions.VendorNumber, qryTransactions.MunID, ")
        SQLStr.Append("qryTransactions.ProjNumber, qryTransactions.InvoiceNumber, qryTransactions.TransVoid, ")
        SQLStr.Append("qryTransactions.TransVoidCredit, Count(tblTransDetail.TypeOfPmtID) AS TypeOfPmtCount, ")
        SQLStr.Append("qryTransactions.CountDet, ")
        SQLStr.Append("IIf([TypeOfPmtCount]=[CountDet],True,False) AS Include ")
        SQLStr.Append("FROM ((tblTransDetail INNER JOIN (qryProviders INNER JOIN qryTransactions ON qryProviders.PayeeID = qryTransactions.ProviderID) ON ")
        SQLStr.Append("tblTransDetail.TransID = qryTransactions.TransID) INNER JOIN tblTypeOfPmtInfo ON ")
        SQLStr.Append("(qryProviders.TypeOfBusiness = tblTypeOfPmtInfo.TypeOfBusiness) AND ")
        SQLStr.Append("(tblTransDetail.TypeOfPmtID = tblTypeOfPmtInfo.TypeOfPmtID)) INNER JOIN qryTransactionsWithSummary ON ")
        SQLStr.Append("(qryTransactions.ProviderID = qryTransactionsWithSummary.ProviderID) AND ")
        SQLStr.Append("(qryTransactions.TypeOfTransID = qryTransactionsWithSummary.TypeOfTransID) ")
        ' The > 0 test here and the = 0 test in A and D split non-negative totals between them. A
        ' negative total passes neither.
        SQLStr.Append("WHERE (((tblTypeOfPmtInfo.LineNumberB)>0) AND ((qryTransactionsWithSummary.SumOfAmountWithheld)>0) ")
        SQLStr.Append("AND ((qryTransactions.TransRegister)=True)) ")
        SQLStr.Append("GROUP BY qryProviders.EntityID, qryProviders.PayeeID, qryTransactions.ControlNumberID, ")
        SQLStr.Append("qryTransactions.TransID, qryTransactions.TypeOfTransID, qryTransactions.CheckNumber, ")
        SQLStr.Append("qryTransactions.TransDate, qryTransactions.TransDescription, qryTransactions.AcctNumber, qryTransactions.AcctID, qryTransactions.VendorNumber, qryTransactions.MunID, ")
        SQLStr.Append("qryTransactions.ProjNumber, qryTransactions.InvoiceNumber, qryTransactions.TransVoid, ")
        SQLStr.Append("qryTransactions.TransVoidCredit, qryTransactions.CountDet;")
        Return SQLStr.ToString
    End Function

#End Region

#Region " F4806C_Trans "

    ''' <summary>
    ''' C variant of the transaction filter, which tests only LineNumberC and registration and sets
    ''' no condition on withheld totals. The qryTransactionsWithSummary join still applies, so a
    ''' payee and type with no summary row still drop out.
    ''' </summary>
    Public Function qryF4806C_TransScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806C_Trans AS ")
        SQLStr.Append("SELECT qryProviders.EntityID, qryProviders.PayeeID, qryTransactions.ControlNumberID, ")
        SQLStr.Append("qryTransactions.TransID, qryTransactions.TypeOfTransID, qryTransactions.CheckNumber, ")
        SQLStr.Append("qryTransactions.TransDate, qryTransactions.TransDescription, qryTransactions.AcctNumber, qryTransactions.AcctID, qryTransactions.VendorNumber, qryTransactions.MunID, ")
        SQLStr.Append("qryTransactions.ProjNumber, qryTransactions.InvoiceNumber, qryTransactions.TransVoid, ")
        SQLStr.Append("qryTransactions.TransVoidCredit, Count(tblTransDetail.TypeOfPmtID) AS TypeOfPmtCount, ")
        SQLStr.Append("qryTransactions.CountDet, ")
        SQLStr.Append("IIf([TypeOfPmtCount]=[CountDet],True,False) AS Include ")
        SQLStr.Append("FROM ((tblTransDetail INNER JOIN (qryProviders INNER JOIN qryTransactions ON qryProviders.PayeeID=qryTransactions.ProviderID) ON ")
        SQLStr.Append("tblTransDetail.TransID=qryTransactions.TransID) INNER JOIN tblTypeOfPmtInfo ON ")
        SQLStr.Append("(qryProviders.TypeOfBusiness=tblTypeOfPmtInfo.TypeOfBusiness) AND ")
        SQLStr.Append("(tblTransDetail.TypeOfPmtID=tblTypeOfPmtInfo.TypeOfPmtID)) INNER JOIN qryTransactionsWithSummary ON ")
        SQLStr.Append("(qryTransactions.ProviderID=qryTransactionsWithSummary.ProviderID) AND ")
        SQLStr.Append("(qryTransactions.TypeOfTransID=qryTransactionsWithSummary.TypeOfTransID) ")
        SQLStr.Append("WHERE (((tblTypeOfPmtInfo.LineNumberC)>0) And ((qryTransactions.TransRegister)=True)) ")
        SQLStr.Append("GROUP BY qryProviders.EntityID, qryProviders.PayeeID, qryTransactions.ControlNumberID, ")
        SQLStr.Append("qryTransactions.TransID, qryTransactions.TypeOfTransID, qryTransactions.CheckNumber, ")
        SQLStr.Append("qryTransactions.TransDate, qryTransactions.TransDescription, qryTransactions.AcctNumber, qryTransactions.AcctID, qryTransactions.VendorNumber, qryTransactions.MunID, ")
        SQLStr.Append("qryTransactions.ProjNumber, qryTransactions.InvoiceNumber, qryTransactions.TransVoid, ")
        SQLStr.Append("qryTransactions.TransVoidCredit, qryTransactions.CountDet;")
        Return SQLStr.ToString
    End Function

#End Region

#Region " F4806D_Trans "

    ''' <summary>
    ''' D variant of the transaction filter. It matches A except that it tests LineNumberD. A
    ''' transaction can qualify for both A and D when its payment types carry positive numbers in
    ''' both columns.
    ''' </summary>
    Public Function qryF4806D_TransScript() As String

        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806D_Trans AS ")
        SQLStr.Append("SELECT qryProviders.EntityID, qryProviders.PayeeID, qryTransactions.ControlNumberID, ")
        SQLStr.Append("qryTransactions.TransID, qryTransactions.TypeOfTransID, qryTransactions.CheckNumber, ")
        SQLStr.Append("qryTransactions.TransDate, qryTransactions.TransDescription, qryTransactions.AcctNumber, qryTransactions.AcctID, qryTransactions.VendorNumber, qryTransactions.MunID, ")
        SQLStr.Append("qryTransactions.ProjNumber, qryTransactions.InvoiceNumber, qryTransactions.TransVoid, ")
        SQLStr.Append("qryTransactions.TransVoidCredit, Count(tblTransDetail.TypeOfPmtID) AS TypeOfPmtCount, ")
        SQLStr.Append("qryTransactions.CountDet, ")
        SQLStr.Append("IIf([TypeOfPmtCount]=[CountDet],True,False) AS Include ")
        SQLStr.Append("FROM ((tblTransDetail INNER JOIN (qryProviders INNER JOIN qryTransactions ON qryProviders.PayeeID = qryTransactions.ProviderID) ON ")
        SQLStr.Append("tblTransDetail.TransID = qryTransactions.TransID) INNER JOIN tblTypeOfPmtInfo ON ")
        SQLStr.Append("(qryProviders.TypeOfBusiness = tblTypeOfPmtInfo.TypeOfBusiness) AND ")
        SQLStr.Append("(tblTransDetail.TypeOfPmtID = tblTypeOfPmtInfo.TypeOfPmtID)) INNER JOIN qryTransactionsWithSummary ON")
        SQLStr.Append("(qryTransactions.ProviderID = qryTransactionsWithSummary.ProviderID) AND ")
        SQLStr.Append("(qryTransactions.TypeOfTransID = qryTransactionsWithSummary.TypeOfTransID) ")
        SQLStr.Append("WHERE (((tblTypeOfPmtInfo.LineNumberD)>0) AND ((qryTransactionsWithSummary.SumOfAmountWithheld)=0) ")
        SQLStr.Append("AND ((qryTransactions.TransRegister)=True)) ")
        SQLStr.Append("GROUP BY qryProviders.EntityID, qryProviders.PayeeID, qryTransactions.ControlNumberID, ")
        SQLStr.Append("qryTransactions.TransID, qryTransactions.TypeOfTransID, qryTransactions.CheckNumber, ")
        SQLStr.Append("qryTransactions.TransDate, qryTransactions.TransDescription, qryTransactions.AcctNumber, qryTransactions.AcctID, qryTransactions.VendorNumber, qryTransactions.MunID, ")
        SQLStr.Append("qryTransactions.ProjNumber, qryTransactions.InvoiceNumber, qryTransactions.TransVoid,")
        SQLStr.Append("qryTransactions.TransVoidCredit, qryTransactions.CountDet;")
        Return SQLStr.ToString
    End Function

#End Region

#Region " qryYTDSalariesByEmployees2 "

    ''' <summary>
    ''' Builds a parameterized query. parDateTo arrives as text and CDate turns it into a date. Only
    ''' registered, non-void transactions of entity parEntityID dated on or before that date are
    ''' summed per provider. RemainingExclusion is the payee's qryYTDExclusion AmountBilled taken
    ''' from 1500, floored at 0, with a missing row counted as 0. Example: 400 gives 1100, 1800
    ''' gives 0, and no row gives 1500. WithPercent is multiplied by 100, so a stored 0.1 shows as
    ''' 10. The expression is repeated in GROUP BY because it is not an aggregate.
    ''' </summary>
    Public Function qryYTDSalariesByEmployees2Script(ByVal EntityID As Integer) As String
        ' String.Format puts 1500 in place of {1} throughout the text. The EntityID argument sits at
        ' {0}, which the text does not use; the entity comes from parEntityID when the procedure
        ' runs. Any literal brace added to this SQL must be written doubled, or
        ' Format will throw. A new placeholder needs a matching argument in the same position.
        Dim SQLStr As String = String.Format("CREATE PROCEDURE qryYTDSalariesByEmployees2(parDateTo varchar(10),parEntityID long) AS SELECT qryProviders.EntityID, qryProviders.ProviderID, qryProviders.ProviderName, " & _
                                             "qryProviders.ProviderSSN, qryProviders.ProviderCode, qryProviders.ProviderPhone, " & _
                                             "[tblTypeOfWith]![WithPercent]*100 AS WithPercent, Sum(tblTransDetail.AmountBilled) AS AmountBilled, " & _
                                             "Sum(tblTransDetail.AmountWithheld) AS AmountWithheld, " & _
                                             "IIF({1} - " & _
                                             "IIF(qryYTDExclusion.AmountBilled IS Null,0,qryYTDExclusion.AmountBilled)<=0,0,{1} - " & _
                                             "IIF(qryYTDExclusion.AmountBilled IS Null,0,qryYTDExclusion.AmountBilled)) " & _
                                             "AS RemainingExclusion  " & _
                                             "FROM ((qryProviders LEFT JOIN qryYTDExclusion ON qryProviders.ProviderID = qryYTDExclusion.PayeeID) INNER JOIN " & _
                                             "(tblTransactions INNER JOIN tblTransDetail ON tblTransactions.TransID = tblTransDetail.TransID) ON " & _
                                             "qryProviders.ProviderID = tblTransactions.ProviderID) INNER JOIN tblTypeOfWith ON qryProviders.TypeOfWithholding = tblTypeOfWith.TypeOfWithID " & _
                                             " WHERE tblTransactions.TransRegister = True And tblTransactions.TransVoid = False " & _
                                             "AND qryProviders.EntityID=parEntityID AND tblTransactions.TransDate<=CDate(parDateTo) " & _
                                             " GROUP BY qryProviders.EntityID, qryProviders.ProviderID, qryProviders.ProviderName, " & _
                                             "qryProviders.ProviderSSN, qryProviders.ProviderCode, qryProviders.ProviderPhone, " & _
                                             "[tblTypeOfWith]![WithPercent]*100," & _
                                             "iif({1} - " & _
                                             "IIF(qryYTDExclusion.AmountBilled IS Null,0,qryYTDExclusion.AmountBilled)<=0,0,{1} - " & _
                                             "IIF(qryYTDExclusion.AmountBilled IS Null,0,qryYTDExclusion.AmountBilled)" & _
                                             ");", EntityID, 1500)
        Return SQLStr
    End Function

#End Region

#Region " qryProviders "

    ''' <summary>
    ''' Builds qryProviders, which returns every tblPayees column for payees whose PayeeActive is
    ''' True. The transaction, master, year-to-date and exclusion queries read payees through it, so
    ''' deactivating a payee removes its rows from all of them. qryF4806X_NoCorr reads tblPayees
    ''' directly and is not affected.
    ''' </summary>
    Public Function qryProvidersScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryProviders AS ")
        SQLStr.Append("SELECT tblPayees.*, tblPayees.PayeeActive ")
        SQLStr.Append("FROM(tblPayees) ")
        SQLStr.Append("WHERE(((tblPayees.PayeeActive) = True)); ")
        Return SQLStr.ToString
    End Function

#End Region

#Region " qryTransactions "

    ''' <summary>
    ''' Builds qryTransactions: one row per transaction, with its billed and withheld amounts summed
    ''' over its detail lines. It also returns CountDet, the number of those lines. The _Trans
    ''' queries compare CountDet with their own count of matching lines to set Include.
    ''' </summary>
    Public Function qryTransactionsScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryTransactions AS ")
        SQLStr.Append("SELECT tblTransactions.TransID, tblTransactions.ProviderID, tblTransactions.ControlNumberID, ")
        SQLStr.Append("tblTransactions.TypeOfTransID, tblTransactions.CheckNumber, ")
        SQLStr.Append("tblTransactions.TransDate, tblTransactions.TransDescription, tblPayeesAccts.AcctNumber, tblTransactions.AcctID, tblTransactions.VendorNumber, tblTransactions.MunID, ")
        SQLStr.Append("tblTransactions.ProjNumber, tblTransactions.InvoiceNumber, tblTransactions.TransRegister, ")
        SQLStr.Append("tblTransactions.TransVoid, tblTransactions.TransVoidCredit, Sum(tblTransDetail.AmountBilled) ")
        SQLStr.Append("AS SumOfAmountBilled, Sum(tblTransDetail.AmountWithheld) AS SumOfAmountWithheld, ")
        ' Count skips Nulls, so CountDet counts the detail rows that have a TransDetID.
        SQLStr.Append("Count(tblTransDetail.TransDetID) AS CountDet ")
        ' The inner join to tblTransDetail means a transaction with no detail lines has no row
        ' here. The left join to tblPayeesAccts keeps a transaction whose AcctID matches no
        ' account, with AcctNumber Null.
        SQLStr.Append("FROM (tblTransactions LEFT JOIN tblPayeesAccts ON tblTransactions.AcctID = tblPayeesAccts.AcctID) INNER JOIN tblTransDetail ON ")
        SQLStr.Append("tblTransactions.TransID = tblTransDetail.TransID ")
        SQLStr.Append("GROUP BY tblTransactions.TransID, tblTransactions.ProviderID, tblTransactions.ControlNumberID, ")
        SQLStr.Append("tblTransactions.TypeOfTransID, tblTransactions.CheckNumber, ")
        SQLStr.Append("tblTransactions.TransDate, tblTransactions.TransDescription, tblPayeesAccts.AcctNumber, tblTransactions.AcctID, tblTransactions.VendorNumber, tblTransactions.MunID, ")
        SQLStr.Append("tblTransactions.ProjNumber, tblTransactions.InvoiceNumber, tblTransactions.TransRegister, ")
        SQLStr.Append("tblTransactions.TransVoid, tblTransactions.TransVoidCredit;")
        Return SQLStr.ToString
    End Function

#End Region

#Region " qryTransactionsWithSummary "

    ''' <summary>
    ''' Builds qryTransactionsWithSummary, the per-payee withheld total for each transaction type
    ''' that the _Trans queries test. TransRegister and TransVoid are grouped only so HAVING can
    ''' filter on them. Since HAVING fixes both, the result has at most one row per ProviderID and
    ''' TypeOfTransID.
    ''' </summary>
    Public Function qryTransactionsWithSummaryScritpt() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryTransactionsWithSummary AS ")
        SQLStr.Append("SELECT tblTransactions.ProviderID, tblTransactions.TypeOfTransID, ")
        SQLStr.Append("Sum(tblTransDetail.AmountWithheld) AS SumOfAmountWithheld FROM tblTransactions INNER JOIN tblTransDetail ON ")
        SQLStr.Append("tblTransactions.TransID = tblTransDetail.TransID ")
        SQLStr.Append("GROUP BY tblTransactions.ProviderID, tblTransactions.TypeOfTransID, tblTransactions.TransRegister, tblTransactions.TransVoid ")
        SQLStr.Append("HAVING tblTransactions.TransRegister=True AND tblTransactions.TransVoid=False")
        Return SQLStr.ToString
    End Function

#End Region

#Region " qryYTDExclusion "

    ''' <summary>
    ''' Builds qryYTDExclusion. For each active payee, it returns the billed total of non-void
    ''' transactions with TypeOfTransID 1, leaving out detail lines whose TypeOfPmtID is 3, 4, 5, 40
    ''' or 41. No TransRegister test is applied here. qryYTDSalariesByEmployees2 and
    ''' qryVendorListExclusionRemaining left join this result by PayeeID and count a missing row as
    ''' 0.
    ''' </summary>
    Public Function qryYTDExclusionScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryYTDExclusion AS ")
        ' TC_B109 is a constant 0. Grouping by the literal 0 at the end does not change how rows
        ' are split.
        SQLStr.Append(" SELECT qryProviders.EntityID, qryProviders.PayeeID, Sum(tblTransDetail.AmountBilled) AS AmountBilled, 0 AS TC_B109 ")
        SQLStr.Append("FROM (tblTransactions INNER JOIN qryProviders ON tblTransactions.ProviderID = qryProviders.PayeeID) INNER JOIN tblTransDetail ON ")
        SQLStr.Append(" tblTransactions.TransID = tblTransDetail.TransID ")
        ' Changing the list of excluded TypeOfPmtID values changes AmountBilled here. That in turn
        ' changes RemainingExclusion in both queries that read this one.
        SQLStr.Append("WHERE(((tblTransactions.TypeOfTransID) = 1) And ((tblTransactions.TransVoid) = False) And ")
        SQLStr.Append("((tblTransDetail.TypeOfPmtID) <> 3 And (tblTransDetail.TypeOfPmtID) <> 4 And ")
        SQLStr.Append("(tblTransDetail.TypeOfPmtID) <> 5 And (tblTransDetail.TypeOfPmtID) <> 40 And ")
        SQLStr.Append("(tblTransDetail.TypeOfPmtID) <> 41)) ")
        SQLStr.Append("GROUP BY qryProviders.EntityID, qryProviders.PayeeID, 0;")
        Return SQLStr.ToString
    End Function

#End Region

#Region " qryPayeeYTDSummary "

    ''' <summary>
    ''' Builds qryPayeeYTDSummary: one row per detail line of registered, non-void transactions of
    ''' active payees, with company fields from tblBasicInfo. Detail lines and payment-type names
    ''' are left joined, so a transaction without detail lines still appears once, with Null amounts
    ''' and description. The inner join to tblBasicInfo drops a payee whose EntityID has no row
    ''' there.
    ''' </summary>
    Public Function qryPayeeYTDSummaryScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryPayeeYTDSummary AS ")
        SQLStr.Append(" SELECT DISTINCTROW tblTransactions.ProviderID, qryProviders.Name, qryProviders.SocialSecurityNo, tblTransactions.TransID, ")
        SQLStr.Append("tblTransactions.TransDate, tblTransactions.TransDescription, tblTypeOfPayment.TypeOfPmtDescription, tblTransDetail.AmountBilled, ")
        SQLStr.Append("tblTransDetail.AmountWithheld, tblTransactions.TransVoid, tblTransactions.VendorNumber, ")
        ' IIf with IsNull turns a missing account into an empty string, so AcctNumber is never
        ' Null in this output.
        SQLStr.Append("IIf(IsNull([tblPayeesAccts.AcctNumber]),'',[tblPayeesAccts.AcctNumber]) AS AcctNumber, ")
        SQLStr.Append("tblTransactions.InvoiceNumber, tblTransactions.TransRegister, tblBasicInfo.EntityID, ")
        SQLStr.Append("tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblTransactions.MunID, ")
        ' B103 and B111 are constant 0 columns and are not drawn from any table.
        SQLStr.Append("tblTransactions.ProjNumber, 0 AS B103, tblTransGroups.TransGroupName, 0 AS B111 ")
        SQLStr.Append(" FROM ((((qryProviders INNER JOIN tblTransactions ON qryProviders.PayeeID = tblTransactions.ProviderID) ")
        SQLStr.Append("INNER JOIN tblBasicInfo ON qryProviders.EntityID = tblBasicInfo.EntityID) LEFT JOIN tblPayeesAccts ON tblTransactions.AcctID = tblPayeesAccts.AcctID) ")
        SQLStr.Append("LEFT JOIN tblTransGroups ON tblTransactions.TransGroupID = tblTransGroups.TransGroupID) ")
        SQLStr.Append("LEFT JOIN (tblTransDetail LEFT JOIN tblTypeOfPayment ON tblTransDetail.TypeOfPmtID = tblTypeOfPayment.TypeOfPmtID) ")
        SQLStr.Append("ON tblTransactions.TransID = tblTransDetail.TransID ")
        ' Access stores True as -1, so these tests keep registered, non-void transactions. This is
        ' the same filter the other queries write with True and False.
        SQLStr.Append(" WHERE (((tblTransactions.TransVoid)<>-1) AND ((tblTransactions.TransRegister)=-1)); ")
        Return SQLStr.ToString
    End Function

#End Region

#Region " qryVendorListExclusionRemaining "

    ''' <summary>
    ''' Builds qryVendorListExclusionRemaining, per-payee totals with no date or entity parameter.
    ''' It sums all registered, non-void transactions and derives RemainingExclusion from
    ''' qryYTDExclusion as qryYTDSalariesByEmployees2 does, and it adds TransGroupName. Because
    ''' TransGroupName is in the GROUP BY, a payee with transactions in two groups gets two rows.
    ''' Each row has its own sums but the same RemainingExclusion.
    ''' </summary>
    Public Function qryVendorListExclusionRemainingScript() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryVendorListExclusionRemaining AS ")
        SQLStr.Append(" SELECT qryProviders.EntityID, qryProviders.PayeeID, qryProviders.Name, qryProviders.SocialSecurityNo, ")
        SQLStr.Append("qryProviders.PayeeCode, qryProviders.PayeePhone, tblTypeOfWith!WithPercent*100 AS WithPercent, ")
        SQLStr.Append("Sum(tblTransDetail.AmountBilled) AS AmountBilled, Sum(tblTransDetail.AmountWithheld) AS AmountWithheld, ")
        ' Worked example: a qryYTDExclusion.AmountBilled of 600 gives 1500 - 600 = 900. A value of
        ' 2000 makes the difference negative, so the outer IIf returns 0. A payee absent from
        ' qryYTDExclusion gets Null from the left join, the inner IIf turns that into 0, and the
        ' result is 1500.
        SQLStr.Append("IIf(1500-IIf(qryYTDExclusion.AmountBilled Is Null,0,qryYTDExclusion.AmountBilled)<=0,0,1500-IIf(qryYTDExclusion.AmountBilled Is Null,0,qryYTDExclusion.AmountBilled)) AS RemainingExclusion, ")
        SQLStr.Append("0 AS B102, tblTransGroups.TransGroupName, 0 AS B111 ")
        SQLStr.Append(" FROM ((((qryProviders LEFT JOIN qryYTDExclusion ON qryProviders.PayeeID = qryYTDExclusion.PayeeID) ")
        SQLStr.Append("INNER JOIN tblTransactions ON qryProviders.PayeeID = tblTransactions.ProviderID) ")
        SQLStr.Append("INNER JOIN tblTypeOfWith ON qryProviders.TypeOfWithholding = tblTypeOfWith.TypeOfWithID) ")
        SQLStr.Append("LEFT JOIN tblTransGroups ON tblTransactions.TransGroupID = tblTransGroups.TransGroupID) ")
        SQLStr.Append("INNER JOIN tblTransDetail ON tblTransactions.TransID = tblTransDetail.TransID ")
        SQLStr.Append("WHERE(((tblTransactions.TransRegister) = True) And ((tblTransactions.TransVoid) = False)) ")
        SQLStr.Append(" GROUP BY qryProviders.EntityID, qryProviders.PayeeID, qryProviders.Name, qryProviders.SocialSecurityNo, ")
        SQLStr.Append("qryProviders.PayeeCode, qryProviders.PayeePhone, tblTypeOfWith!WithPercent*100, ")
        ' The whole RemainingExclusion expression and the constant 0 are repeated here. Any change
        ' to the SELECT expression must be copied here exactly, or Access refuses the query
        ' because the expression is not part of an aggregate.
        SQLStr.Append("IIf(1500-IIf(qryYTDExclusion.AmountBilled Is Null,0,qryYTDExclusion.AmountBilled)<=0,0,1500-IIf(qryYTDExclusion.AmountBilled Is Null,0,qryYTDExclusion.AmountBilled)), 0, tblTransGroups.TransGroupName;")
        Return SQLStr.ToString
    End Function

#End Region

#Region " qryF4806A_Transfer "

    Public Function qryF4806A_Transfer() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806A_Transfer AS ")
        SQLStr.Append("SELECT qryF4806A_Master.PayeeID, qryF4806A_Master.EntityID, qryF4806A_Master.AcctID, ")
        SQLStr.Append("Sum(qryF4806A_Master.AmountBilled) AS SumOfAmountBilled, Sum(qryF4806A_Master.AmountWithheld) AS SumOfAmountWithheld, ")
        ' LineNumberA is unqualified but comes from the joined tblTypeOfPmtInfo, since
        ' qryF4806A_Master does not return it. A row with a line number outside 1 to 10 still adds
        ' to SumOfAmountBilled and SumOfAmountWithheld but to no numbered column.
        SQLStr.Append("Sum(IIf([LineNumberA]=1,[AmountBilled],0)) AS F4806Paid01, Sum(IIf([LineNumberA]=2,[AmountBilled],0)) AS F4806Paid02, ")
        SQLStr.Append("Sum(IIf([LineNumberA]=3,[AmountBilled],0)) AS F4806Paid03, Sum(IIf([LineNumberA]=4,[AmountBilled],0)) AS F4806Paid04, ")
        SQLStr.Append("Sum(IIf([LineNumberA]=5,[AmountBilled],0)) AS F4806Paid05, Sum(IIf([LineNumberA]=6,[AmountBilled],0)) AS F4806Paid06, ")
        SQLStr.Append("Sum(IIf([LineNumberA]=7,[AmountBilled],0)) AS F4806Paid07, Sum(IIf([LineNumberA]=8,[AmountBilled],0)) AS F4806Paid08, ")
        SQLStr.Append("Sum(IIf([LineNumberA]=9,[AmountBilled],0)) AS F4806Paid09, Sum(IIf([LineNumberA]=10,[AmountBilled],0)) AS F4806Paid10, ")
        SQLStr.Append("Sum(IIf([LineNumberA]=1,[AmountWithheld],0)) AS F4806With01, Sum(IIf([LineNumberA]=2,[AmountWithheld],0)) AS F4806With02, ")
        SQLStr.Append("Sum(IIf([LineNumberA]=3,[AmountWithheld],0)) AS F4806With03, Sum(IIf([LineNumberA]=4,[AmountWithheld],0)) AS F4806With04, ")
        SQLStr.Append("Sum(IIf([LineNumberA]=5,[AmountWithheld],0)) AS F4806With05, Sum(IIf([LineNumberA]=6,[AmountWithheld],0)) AS F4806With06, ")
        SQLStr.Append("Sum(IIf([LineNumberA]=7,[AmountWithheld],0)) AS F4806With07, Sum(IIf([LineNumberA]=8,[AmountWithheld],0)) AS F4806With08, ")
        SQLStr.Append("Sum(IIf([LineNumberA]=9,[AmountWithheld],0)) AS F4806With09, Sum(IIf([LineNumberA]=10,[AmountWithheld],0)) AS F4806With10 ")
        SQLStr.Append("FROM qryF4806A_Master INNER JOIN tblTypeOfPmtInfo ON (qryF4806A_Master.TypeOfBusiness = tblTypeOfPmtInfo.TypeOfBusiness) ")
        SQLStr.Append("AND (qryF4806A_Master.TypeOfPmtID = tblTypeOfPmtInfo.TypeOfPmtID) ")
        ' Voided transactions are excluded here, whereas the Detail query keeps them as separate
        ' rows. TransVoidCredit is not tested.
        SQLStr.Append("WHERE(((qryF4806A_Master.TransVoid) = False)) ")
        SQLStr.Append("GROUP BY qryF4806A_Master.PayeeID, qryF4806A_Master.EntityID, qryF4806A_Master.AcctID;")

        Return SQLStr.ToString
    End Function

#End Region

#Region " qryF4806B_Transfer "

    ''' <summary>
    ''' B variant of the transfer query, driven by LineNumberB over qryF4806B_Master, with the same
    ''' ten paid and ten withheld columns.
    ''' </summary>
    Public Function qryF4806B_Transfer() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806B_Transfer AS ")
        SQLStr.Append("SELECT qryF4806B_Master.PayeeID, qryF4806B_Master.EntityID, qryF4806B_Master.AcctID, ")
        SQLStr.Append("Sum(qryF4806B_Master.AmountBilled) AS SumOfAmountBilled, Sum(qryF4806B_Master.AmountWithheld) AS SumOfAmountWithheld, ")
        SQLStr.Append("Sum(IIf([LineNumberB]=1,[AmountBilled],0)) AS F4806Paid01, Sum(IIf([LineNumberB]=2,[AmountBilled],0)) AS F4806Paid02, ")
        SQLStr.Append("Sum(IIf([LineNumberB]=3,[AmountBilled],0)) AS F4806Paid03, Sum(IIf([LineNumberB]=4,[AmountBilled],0)) AS F4806Paid04, ")
        SQLStr.Append("Sum(IIf([LineNumberB]=5,[AmountBilled],0)) AS F4806Paid05, Sum(IIf([LineNumberB]=6,[AmountBilled],0)) AS F4806Paid06, ")
        SQLStr.Append("Sum(IIf([LineNumberB]=7,[AmountBilled],0)) AS F4806Paid07, Sum(IIf([LineNumberB]=8,[AmountBilled],0)) AS F4806Paid08, ")
        SQLStr.Append("Sum(IIf([LineNumberB]=9,[AmountBilled],0)) AS F4806Paid09, Sum(IIf([LineNumberB]=10,[AmountBilled],0)) AS F4806Paid10, ")
        SQLStr.Append("Sum(IIf([LineNumberB]=1,[AmountWithheld],0)) AS F4806With01, Sum(IIf([LineNumberB]=2,[AmountWithheld],0)) AS F4806With02, ")
        SQLStr.Append("Sum(IIf([LineNumberB]=3,[AmountWithheld],0)) AS F4806With03, Sum(IIf([LineNumberB]=4,[AmountWithheld],0)) AS F4806With04, ")
        SQLStr.Append("Sum(IIf([LineNumberB]=5,[AmountWithheld],0)) AS F4806With05, Sum(IIf([LineNumberB]=6,[AmountWithheld],0)) AS F4806With06, ")
        SQLStr.Append("Sum(IIf([LineNumberB]=7,[AmountWithheld],0)) AS F4806With07, Sum(IIf([LineNumberB]=8,[AmountWithheld],0)) AS F4806With08, ")
        SQLStr.Append("Sum(IIf([LineNumberB]=9,[AmountWithheld],0)) AS F4806With09, Sum(IIf([LineNumberB]=10,[AmountWithheld],0)) AS F4806With10 ")
        SQLStr.Append("FROM qryF4806B_Master INNER JOIN tblTypeOfPmtInfo ON (qryF4806B_Master.TypeOfBusiness = tblTypeOfPmtInfo.TypeOfBusiness) ")
        SQLStr.Append("AND (qryF4806B_Master.TypeOfPmtID = tblTypeOfPmtInfo.TypeOfPmtID) ")
        SQLStr.Append("WHERE(((qryF4806B_Master.TransVoid) = False)) ")
        SQLStr.Append("GROUP BY qryF4806B_Master.PayeeID, qryF4806B_Master.EntityID, qryF4806B_Master.AcctID;")
        Return SQLStr.ToString
    End Function

#End Region

#Region " qryF4806C_Transfer "

    Public Function qryF4806C_Transfer() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806C_Transfer AS ")
        SQLStr.Append("SELECT qryF4806C_Master.PayeeID, qryF4806C_Master.EntityID, qryF4806C_Master.AcctID, ")
        SQLStr.Append("Sum(qryF4806C_Master.AmountBilled) AS SumOfAmountBilled, Sum(qryF4806C_Master.AmountWithheld) AS SumOfAmountWithheld, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=1,[AmountBilled],0)) AS F4806Paid01, Sum(IIf([LineNumberC]=2,[AmountBilled],0)) AS F4806Paid02, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=3,[AmountBilled],0)) AS F4806Paid03, Sum(IIf([LineNumberC]=4,[AmountBilled],0)) AS F4806Paid04, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=5,[AmountBilled],0)) AS F4806Paid05, Sum(IIf([LineNumberC]=6,[AmountBilled],0)) AS F4806Paid06, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=7,[AmountBilled],0)) AS F4806Paid07, Sum(IIf([LineNumberC]=8,[AmountBilled],0)) AS F4806Paid08, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=9,[AmountBilled],0)) AS F4806Paid09, Sum(IIf([LineNumberC]=10,[AmountBilled],0)) AS F4806Paid10, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=11,[AmountBilled],0)) AS F4806Paid11, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=1,[AmountWithheld],0)) AS F4806With01, Sum(IIf([LineNumberC]=2,[AmountWithheld],0)) AS F4806With02, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=3,[AmountWithheld],0)) AS F4806With03, Sum(IIf([LineNumberC]=4,[AmountWithheld],0)) AS F4806With04, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=5,[AmountWithheld],0)) AS F4806With05, Sum(IIf([LineNumberC]=6,[AmountWithheld],0)) AS F4806With06, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=7,[AmountWithheld],0)) AS F4806With07, Sum(IIf([LineNumberC]=8,[AmountWithheld],0)) AS F4806With08, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=9,[AmountWithheld],0)) AS F4806With09, Sum(IIf([LineNumberC]=10,[AmountWithheld],0)) AS F4806With10, ")
        SQLStr.Append("Sum(IIf([LineNumberC]=11,[AmountWithheld],0)) AS F4806With11 ")
        SQLStr.Append("FROM qryF4806C_Master INNER JOIN tblTypeOfPmtInfo ON (qryF4806C_Master.TypeOfBusiness = tblTypeOfPmtInfo.TypeOfBusiness) ")
        SQLStr.Append("AND (qryF4806C_Master.TypeOfPmtID = tblTypeOfPmtInfo.TypeOfPmtID) ")
        SQLStr.Append("WHERE(((qryF4806C_Master.TransVoid) = False)) ")
        SQLStr.Append("GROUP BY qryF4806C_Master.PayeeID, qryF4806C_Master.EntityID, qryF4806C_Master.AcctID;")

        Return SQLStr.ToString
    End Function

#End Region


#Region " qryF4806D_Transfer "

    ''' <summary>
    ''' D variant of the transfer query, with ten lines read from LineNumberD. Apart from the source
    ''' names, it matches the A version.
    ''' </summary>
    Public Function qryF4806D_Transfer() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806D_Transfer AS ")
        SQLStr.Append("SELECT qryF4806D_Master.PayeeID, qryF4806D_Master.EntityID, qryF4806D_Master.AcctID, ")
        SQLStr.Append("Sum(qryF4806D_Master.AmountBilled) AS SumOfAmountBilled, Sum(qryF4806D_Master.AmountWithheld) AS SumOfAmountWithheld, ")
        SQLStr.Append("Sum(IIf([LineNumberD]=1,[AmountBilled],0)) AS F4806Paid01, Sum(IIf([LineNumberD]=2,[AmountBilled],0)) AS F4806Paid02, ")
        SQLStr.Append("Sum(IIf([LineNumberD]=3,[AmountBilled],0)) AS F4806Paid03, Sum(IIf([LineNumberD]=4,[AmountBilled],0)) AS F4806Paid04, ")
        SQLStr.Append("Sum(IIf([LineNumberD]=5,[AmountBilled],0)) AS F4806Paid05, Sum(IIf([LineNumberD]=6,[AmountBilled],0)) AS F4806Paid06, ")
        SQLStr.Append("Sum(IIf([LineNumberD]=7,[AmountBilled],0)) AS F4806Paid07, Sum(IIf([LineNumberD]=8,[AmountBilled],0)) AS F4806Paid08, ")
        SQLStr.Append("Sum(IIf([LineNumberD]=9,[AmountBilled],0)) AS F4806Paid09, Sum(IIf([LineNumberD]=10,[AmountBilled],0)) AS F4806Paid10, ")
        SQLStr.Append("Sum(IIf([LineNumberD]=1,[AmountWithheld],0)) AS F4806With01, Sum(IIf([LineNumberD]=2,[AmountWithheld],0)) AS F4806With02, ")
        SQLStr.Append("Sum(IIf([LineNumberD]=3,[AmountWithheld],0)) AS F4806With03, Sum(IIf([LineNumberD]=4,[AmountWithheld],0)) AS F4806With04, ")
        SQLStr.Append("Sum(IIf([LineNumberD]=5,[AmountWithheld],0)) AS F4806With05, Sum(IIf([LineNumberD]=6,[AmountWithheld],0)) AS F4806With06, ")
        SQLStr.Append("Sum(IIf([LineNumberD]=7,[AmountWithheld],0)) AS F4806With07, Sum(IIf([LineNumberD]=8,[AmountWithheld],0)) AS F4806With08, ")
        SQLStr.Append("Sum(IIf([LineNumberD]=9,[AmountWithheld],0)) AS F4806With09, Sum(IIf([LineNumberD]=10,[AmountWithheld],0)) AS F4806With10 ")
        SQLStr.Append("FROM qryF4806D_Master INNER JOIN tblTypeOfPmtInfo ON (qryF4806D_Master.TypeOfBusiness = tblTypeOfPmtInfo.TypeOfBusiness) ")
        SQLStr.Append("AND (qryF4806D_Master.TypeOfPmtID = tblTypeOfPmtInfo.TypeOfPmtID) ")
        SQLStr.Append("WHERE(((qryF4806D_Master.TransVoid) = False)) ")
        SQLStr.Append("GROUP BY qryF4806D_Master.PayeeID, qryF4806D_Master.EntityID, qryF4806D_Master.AcctID;")
        Return SQLStr.ToString
    End Function

#End Region

#Region "qryF4806X_Corr"

    ''' <summary>
    ''' Builds qryF4806X_Corr: one row per correction in tblF4806XC. Payee details and amounts come
    ''' from the correction; only EntityID comes from the parent tblF4806X row, and the inner join
    ''' drops a correction with no parent. F4806XAmended is a constant True, so consumers of the
    ''' union can tell these rows from uncorrected ones. B101 is a constant True here and in
    ''' qryF4806X_NoCorr.
    ''' </summary>
    Public Function qryF4806X_Corr() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806X_Corr AS ")
        SQLStr.Append("SELECT tblF4806XC.F4806XID, tblF4806X.EntityID, tblF4806XC.F4806XType, tblF4806XC.Name, ")
        SQLStr.Append("tblF4806XC.SocialSecurityNo, tblF4806XC.PayeeCode, tblF4806XC.PayeeAddress1, ")
        SQLStr.Append("tblF4806XC.PayeeAddress2, tblF4806XC.PayeeCity, tblF4806XC.PayeeState, tblF4806XC.PayeeZip, ")
        SQLStr.Append("tblF4806XC.TypeOfBusiness, tblF4806XC.BankAcctNumber, tblF4806XC.F4806Paid01, ")
        SQLStr.Append("tblF4806XC.F4806Paid02, tblF4806XC.F4806Paid03, tblF4806XC.F4806Paid04, ")
        SQLStr.Append("tblF4806XC.F4806Paid05, tblF4806XC.F4806Paid06, tblF4806XC.F4806Paid07, ")
        SQLStr.Append("tblF4806XC.F4806Paid08, tblF4806XC.F4806Paid09, tblF4806XC.F4806Paid10, ")
        SQLStr.Append("tblF4806XC.F4806Paid11, tblF4806XC.F4806With01, tblF4806XC.F4806With02, ")
        SQLStr.Append("tblF4806XC.F4806With03, tblF4806XC.F4806With04, tblF4806XC.F4806With05, ")
        SQLStr.Append("tblF4806XC.F4806With06, tblF4806XC.F4806With07, tblF4806XC.F4806With08, ")
        SQLStr.Append("tblF4806XC.F4806With09, tblF4806XC.F4806With10, tblF4806XC.F4806With11, ")
        SQLStr.Append("tblF4806XC.F4806DLine8A, tblF4806XC.F4806DLine8B, tblF4806XC.F4806DLine8C, ")
        SQLStr.Append("tblF4806XC.F4806DLine8D, tblF4806XC.F4806DLine9A, tblF4806XC.F4806DLine9B, ")
        SQLStr.Append("tblF4806XC.F4806DLine9C, tblF4806XC.F4806DLine9D, tblF4806XC.ControlNumber, True AS F4806XAmended, ")
        SQLStr.Append("tblF4806XC.AmendedDate, TRUE AS B101 ")
        SQLStr.Append("FROM tblF4806X INNER JOIN tblF4806XC ON tblF4806X.F4806XID = tblF4806XC.F4806XID;")
        Return SQLStr.ToString
    End Function

#End Region

#Region "qryF4806X_NoCorr"

    ''' <summary>
    ''' Builds qryF4806X_NoCorr, which lists stored forms that have no correction row. Payee fields
    ''' are read from tblPayees at query time, and the bank account number comes from
    ''' tblPayeesAccts. Because it reads tblPayees rather than qryProviders, inactive payees are
    ''' still listed. F4806XAmended is a constant False.
    ''' </summary>
    Public Function qryF4806X_NoCorr() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806X_NoCorr AS ")
        SQLStr.Append("SELECT tblF4806X.F4806XID, tblF4806X.EntityID, tblF4806X.F4806XType, tblPayees.Name, ")
        SQLStr.Append("tblPayees.SocialSecurityNo, tblPayees.PayeeCode, tblPayees.PayeeAddress1, ")
        SQLStr.Append("tblPayees.PayeeAddress2, tblPayees.PayeeCity, tblPayees.PayeeState, tblPayees.PayeeZip, ")
        SQLStr.Append("tblPayees.TypeOfBusiness, tblPayeesAccts.AcctNumber AS BankAcctNumber, tblF4806X.F4806Paid01, ")
        SQLStr.Append("tblF4806X.F4806Paid02, tblF4806X.F4806Paid03, tblF4806X.F4806Paid04, ")
        SQLStr.Append("tblF4806X.F4806Paid05, tblF4806X.F4806Paid06, tblF4806X.F4806Paid07, ")
        SQLStr.Append("tblF4806X.F4806Paid08, tblF4806X.F4806Paid09, tblF4806X.F4806Paid10, ")
        SQLStr.Append("tblF4806X.F4806Paid11, tblF4806X.F4806With01, tblF4806X.F4806With02, ")
        SQLStr.Append("tblF4806X.F4806With03, tblF4806X.F4806With04, tblF4806X.F4806With05, ")
        SQLStr.Append("tblF4806X.F4806With06, tblF4806X.F4806With07, tblF4806X.F4806With08, ")
        SQLStr.Append("tblF4806X.F4806With09, tblF4806X.F4806With10, tblF4806X.F4806With11, ")
        SQLStr.Append("tblF4806X.F4806DLine8A, tblF4806X.F4806DLine8B, tblF4806X.F4806DLine8C, ")
        SQLStr.Append("tblF4806X.F4806DLine8D, tblF4806X.F4806DLine9A, tblF4806X.F4806DLine9B, ")
        SQLStr.Append("tblF4806X.F4806DLine9C, tblF4806X.F4806DLine9D, tblF4806X.ControlNumber, False AS F4806XAmended, ")
        SQLStr.Append("tblF4806X.AmendedDate, TRUE AS B101 ")
        ' The left join to tblF4806XC, together with the Is Null test below, keeps only forms with
        ' no matching correction. A form with any correction appears through qryF4806X_Corr
        ' instead. tblPayeesAccts is left joined on BanckAccountID, so a form with no account
        ' keeps its row, with BankAcctNumber Null.
        SQLStr.Append("FROM ((tblF4806X LEFT JOIN tblF4806XC ON tblF4806X.F4806XID = tblF4806XC.F4806XID) INNER JOIN tblPayees ON tblF4806X.PayeeID = tblPayees.PayeeID) ")
        SQLStr.Append("LEFT JOIN tblPayeesAccts ON tblF4806X.BanckAccountID = tblPayeesAccts.AcctID ")
        SQLStr.Append("WHERE (((tblF4806XC.F4806XcID) Is Null));")

        Return SQLStr.ToString
    End Function

#End Region

#Region "qryF4806X_ElectronicFiling"

    ''' <summary>
    ''' Builds qryF4806X_ElectronicFiling, the union of corrected and uncorrected forms. UNION
    ''' matches columns by position, so qryF4806X_Corr and qryF4806X_NoCorr must keep the same
    ''' columns in the same order. UNION without ALL removes identical rows, but F4806XAmended
    ''' differs between the two halves. Only identical rows within one half can therefore merge.
    ''' </summary>
    Public Function qryF4806X_ElectronicFiling() As String
        Dim SQLStr As New System.Text.StringBuilder
        SQLStr.Append("CREATE PROCEDURE qryF4806X_ElectronicFiling AS ")

        SQLStr.Append("SELECT * FROM qryF4806X_Corr ")
        SQLStr.Append("UNION ")
        SQLStr.Append("SELECT * FROM qryF4806X_NoCorr;")

        Return SQLStr.ToString
    End Function

#End Region

End Class
