Imports System.Data.OleDb
Imports VALRENO.Utilities
Imports Xunit

' The Jet SQL the program sends, run on a file made as the program makes it (MdbManagement), through
' its OledbDatabases helper where that fits.
Public Class JetSqlTests
    Implements IDisposable

    ''' <summary>
    ''' Jet opens the file as a database whatever its extension. Each test instance gets its own
    ''' file.
    ''' </summary>
    Private ReadOnly File As String = IO.Path.Combine(IO.Path.GetTempPath(), "oledb" & Guid.NewGuid().ToString("N") & ".I11")
    Private ReadOnly ConnStr As String
    Private ReadOnly Db As OledbDatabases

    Public Sub New()
        Dim mdb As New MdbManagement
        ' The path gets "C:" in front and its slashes turned into backslashes, so a temp path such
        ' as /tmp/oledbX.I11 becomes C:\tmp\oledbX.I11 in the connection string.
        ConnStr = mdb.CreateConnectionString("C:" & File.Replace("/", "\"), "pwd")
        Assert.True(mdb.CreateMDBFile(ConnStr))
        ' The helper is given the bare path and password, while Table uses ConnStr directly.
        Db = New OledbDatabases(File, "pwd")
        ' Creates only the tables and columns these tests query. The statements run in order, and
        ' any failure reports the statement together with the helper's last exception.
        For Each stmt In {
            "CREATE TABLE tblEmployees (EmployeeID COUNTER, FirstName TEXT(50), MiddleName TEXT(1), LastFather TEXT(50), LastMother TEXT(50), SocialSecurityNo TEXT(11))",
            "CREATE TABLE tblPayroll (PayrollID COUNTER, EntityID LONG, PayrollDate DATETIME, CONSTRAINT PrimaryKey PRIMARY KEY (PayrollID))",
            "CREATE TABLE tblPayrollDetail (PayrollDetailID COUNTER, PayrollID LONG, EmployeeID LONG, Wages CURRENCY, Commissions CURRENCY, Allowances CURRENCY, Tips CURRENCY, ReimbursedExpenses CURRENCY, SalActNo324 CURRENCY)",
            "CREATE TABLE tblF499R2W2 (F499R2W2ID COUNTER, SocialSecurityNo TEXT(11), Surname TEXT(50), FirstName TEXT(50), MiddleName TEXT(1), EFiled YESNO, EFiledDate DATETIME, EFiledTime DATETIME, Wages CURRENCY)",
            "CREATE TABLE tblF499R2cW2c (F499R2cW2cID AUTOINCREMENT CONSTRAINT pk PRIMARY KEY, F499R2W2ID LONG)"}
            Assert.True(Db.ExecuteSQLStatement(stmt), stmt & ": " & Db.returnedException?.Message)
        Next
    End Sub

    ''' <summary>
    ''' xUnit disposes each test's instance, so every test starts on a new, empty database.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(File)
    End Sub

    ''' <summary>
    ''' Runs a query on a connection of its own. The values are bound in order to the ? markers; all
    ''' of them are named "p" because OLE DB binds by position. Fill opens the closed connection and
    ''' closes it again.
    ''' </summary>
    Private Function Table(query As String, ParamArray values() As Object) As DataTable
        Using cn As New OleDbConnection(ConnStr)
            Dim da As New OleDbDataAdapter(query, cn)
            For Each v In values
                da.SelectCommand.Parameters.AddWithValue("p", v)
            Next
            Dim dt As New DataTable
            da.Fill(dt)
            Return dt
        End Using
    End Function

    <Fact>
    Public Sub ComboBoxList_JoinsNamesWithJetNullRules_AndFiltersOnTrue()
        ' 015 modQueryDefinitions.qryF499R2W2_ComboBox: DISTINCTROW, "+" and "&", "= True", LEFT JOIN ... Is Null.
        Db.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (SocialSecurityNo, Surname, FirstName, MiddleName, EFiled) VALUES ('111', 'Rivera', 'Ana', 'B', True)")
        ' In Jet, -1 is True, so this row passes the EFiled filter just as the True row does.
        Db.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (SocialSecurityNo, Surname, FirstName, MiddleName, EFiled) VALUES ('222', Null, 'Luis', Null, -1)")
        Db.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (SocialSecurityNo, Surname, FirstName, EFiled) VALUES ('333', 'Cruz', 'Eva', False)")
        ' In Jet, + binds tighter than &. The name therefore evaluates as (Surname + ', ') &
        ' (FirstName + ' ') & MiddleName, where + turns the whole term Null when either side is
        ' Null and & treats Null as empty.
        Dim dt = Table("SELECT DISTINCTROW tblF499R2W2.F499R2W2ID, tblF499R2W2.SocialSecurityNo, " &
        "[Surname] + ', ' & [FirstName] + ' ' & [MiddleName] AS NameW2 " &
        "FROM tblF499R2W2 LEFT JOIN tblF499R2cW2c ON tblF499R2W2.F499R2W2ID = tblF499R2cW2c.F499R2W2ID " &
        "WHERE(((tblF499R2W2.EFiled) = True) And ((tblF499R2cW2c.F499R2W2ID) Is Null)) " &
        "ORDER BY tblF499R2W2.SocialSecurityNo;")
        ' Worked: Rivera gives "Rivera, " & "Ana " & "B". Luis has a Null Surname, so its first
        ' term is Null; this gives "" & "Luis " & "". Eva is left out because EFiled is False.
        Assert.Equal({"Rivera, Ana B", "Luis "}, dt.AsEnumerable().Select(Function(r) r("NameW2").ToString()).ToArray())
        ' A COUNTER column comes back as a 32-bit Integer.
        Assert.Equal(GetType(Integer), dt.Columns("F499R2W2ID").DataType)
        ' "EFiled <> 0" counts both the True row and the -1 row, which is 2 of the 3 rows.
        Assert.Equal(2, Db.RecordCount("F499R2W2ID", "tblF499R2W2", "EFiled <> 0"))
    End Sub

    <Fact>
    Public Sub PayrollValidation_IIfIsNullPlusAndCDateParameters()
        ' 009 tblPayrollValidationTableAdapter: "+" between text, IIF(isnull(...)), BETWEEN cdate(?) AND cdate(?).
        Db.ExecuteSQLStatement("INSERT INTO tblEmployees (FirstName, MiddleName, LastFather, LastMother, SocialSecurityNo) VALUES ('Ana', Null, 'Rivera', 'Soto', '111')")
        ' A Jet date literal reads month first.
        Db.ExecuteSQLStatement("INSERT INTO tblPayroll (EntityID, PayrollDate) VALUES (1, #3/15/2011#)")
        ' Every amount is zero, so HAVING, which needs both sums to be zero, keeps this employee.
        Db.ExecuteSQLStatement("INSERT INTO tblPayrollDetail (PayrollID, EmployeeID, Wages, Commissions, Allowances, Tips, ReimbursedExpenses, SalActNo324) VALUES (1, 1, 0, 0, 0, 0, 0, 0)")
        ' Every non-aggregate expression in the select list, FullName included, is repeated in
        ' GROUP BY. The three values bind in order: entity 1 and a quarter's range, converted by
        ' cdate.
        Dim dt = Table("SELECT     tblEmployees.FirstName, tblEmployees.MiddleName, tblEmployees.LastFather, tblEmployees.LastMother, tblEmployees.SocialSecurityNo, " &
            "   tblPayrollDetail.EmployeeID, tblEmployees.LastFather + IIF(isnull(tblEmployees.LastMother), '', ' ' + tblEmployees.LastMother) " & vbCrLf &
            "      + ', ' + tblEmployees.FirstName + ' ' + iif(isnull(tblEmployees.MiddleName), '', tblEmployees.MiddleName + '.') AS FullName" & vbCrLf &
            "FROM         ((tblPayrollDetail INNER JOIN tblPayroll ON tblPayrollDetail.PayrollID = tblPayroll.PayrollID) INNER JOIN" & vbCrLf &
            "  tblEmployees ON tblPayrollDetail.EmployeeID = tblEmployees.EmployeeID)" & vbCrLf &
            "WHERE     (tblPayroll.EntityID = ?) AND (tblPayroll.PayrollDate BETWEEN cdate(?) AND cdate(?))" & vbCrLf &
            "GROUP BY tblEmployees.FirstName, tblEmployees.MiddleName, tblEmployees.LastFather + IIF(isnull(tblEmployees.LastMother), '', " &
            "' ' + tblEmployees.LastMother) + ', ' + tblEmployees.FirstName + ' ' + iif(isnull(tblEmployees.MiddleName), '', tblEmployees.MiddleName + '.'), " &
            "tblEmployees.LastFather, tblEmployees.LastMother, tblEmployees.SocialSecurityNo, tblPayrollDetail.EmployeeID" & vbCrLf &
            "HAVING      (SUM(tblPayrollDetail.Wages) = 0) AND (SUM(tblPayrollDetail.Commissions) = 0)", 1, "01/01/2011", "03/31/2011")
        ' Worked: LastMother is 'Soto', so the first IIF adds " Soto". MiddleName is Null, so the
        ' second adds ''. This gives "Rivera Soto, " + "Ana" + " " + "".
        Assert.Equal("Rivera Soto, Ana ", dt.Rows.Cast(Of DataRow).Single()("FullName"))
        Assert.Equal("111", Db.LookUpValue("SocialSecurityNo", "tblEmployees", "LastFather = 'RIVERA'")) ' Jet compares text without case
        ' The next quarter's range excludes the single payroll date, so no rows come back.
        Assert.Equal(0, Table("SELECT * FROM tblPayroll WHERE PayrollDate BETWEEN cdate(?) AND cdate(?)", "04/01/2011", "06/30/2011").Rows.Count)
    End Sub

    <Fact>
    Public Sub EFiledUpdate_DateAndTimeFunctions_BooleanReadBack()
        ' 015 frmMainMenu: UPDATE ... SET EFiled=True, EFiledDate = Date(), EFiledTime = Time()
        Db.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (SocialSecurityNo, EFiled) VALUES ('111', False)")
        Assert.True(Db.ExecuteSQLStatement("UPDATE tblF499R2W2 SET EFiled=True, EFiledDate = Date(), EFiledTime = Time()"))
        Dim r = Table("SELECT EFiled, EFiledDate, EFiledTime FROM tblF499R2W2").Rows(0)
        ' Comparing as Object checks the boxed type too, so the column must read back as Boolean
        ' True, not as -1.
        Assert.Equal(Of Object)(True, r("EFiled"))
        Assert.Equal(Of Object)(Date.Today, r("EFiledDate"))
        Assert.Equal(New Date(1899, 12, 30), CDate(r("EFiledTime")).Date)
        ' 009 tblF499R2W2TableAdapter resets with cdate(1/1/1950): Jet divides as floating point, a date 44 s past day 0.
        Assert.True(Db.ExecuteSQLStatement("UPDATE tblF499R2W2 SET Efiled = 0, EfiledDate = cdate(1/1/1950)"))
        ' Worked: 1 divided by 1 divided by 1950 is about 0.000513 of a day. Times 86400 that is
        ' about 44.3 seconds, which reads back as 12:00:44 AM on day zero.
        Assert.Equal(#12/30/1899 12:00:44 AM#, CDate(Db.LookUpValue("EFiledDate", "tblF499R2W2", "EFiled = False")))
    End Sub

    <Fact>
    Public Sub UpdateWithTableQualifiedSetTargets()
        ' 004 NavigationControl "UPDATE tblF4806B1 SET tblF4806B1.F4806B1_C1_L10 = 0 ..."; 013 OledbDatabases.UpdateValue.
        Db.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (SocialSecurityNo, Wages) VALUES ('111', 5)")
        ' UpdateValue takes the column, table, new value and condition, and the wages go from 5 to
        ' 7.
        Assert.True(Db.UpdateValue("Wages", "tblF499R2W2", 7, "SocialSecurityNo='111'"))
        ' Only one row exists, so the lookup without a condition reads it.
        Assert.Equal(7, CInt(Db.LookUpValue("Wages", "tblF499R2W2")))
        ' Table-qualified SET targets and Access's nested parentheses in WHERE. The ID is 1
        ' because this is the first row in a fresh COUNTER.
        Assert.True(Db.ExecuteSQLStatement("UPDATE tblF499R2W2 SET tblF499R2W2.Wages = 0, tblF499R2W2.Surname = 'X' WHERE (((tblF499R2W2.F499R2W2ID)=1));"))
        Assert.Equal("X", Db.LookUpValue("Surname", "tblF499R2W2", "Wages = 0"))
    End Sub

    <Fact>
    Public Sub UpdateValueStoresTextAsGiven()
        Db.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (SocialSecurityNo, Surname) VALUES ('111', 'X')")
        ' The apostrophe in the value checks that text reaches the table exactly as given.
        Assert.True(Db.UpdateValue("Surname", "tblF499R2W2", "O'Neill", "SocialSecurityNo='111'"), Db.returnedException?.Message)
        Assert.Equal("O'Neill", Db.LookUpValue("Surname", "tblF499R2W2", "SocialSecurityNo='111'"))
    End Sub

    <Fact>
    Public Sub DeleteStar_FormsOfTheProgram()
        ' 015 modUtilities "DELETE * FROM tblControlNumbers"; 009 "DELETE *.* FROM tblEmployees WHERE ..."
        Db.ExecuteSQLStatement("INSERT INTO tblEmployees (SocialSecurityNo) VALUES ('111')")
        Db.ExecuteSQLStatement("INSERT INTO tblEmployees (SocialSecurityNo) VALUES ('222')")
        ' Jet accepts "*.*" after DELETE. Only the '111' row matches, which leaves one row.
        Assert.True(Db.ExecuteSQLStatement("DELETE *.* FROM tblEmployees WHERE tblEmployees.SocialSecurityNo='111'"))
        Assert.Equal(1, Db.RecordCount("EmployeeID", "tblEmployees"))
        Assert.True(Db.ExecuteSQLStatement("DELETE * FROM tblEmployees"))
        Assert.Equal(0, Db.RecordCount("EmployeeID", "tblEmployees"))
    End Sub

    <Fact>
    Public Sub SavedQueries_CreateProcedureWithParameters_Bang_Union_DropProcedure()
        ' 005 QueryScripts.qryYTDSalariesByEmployees2Script (parameter list, [t]![c]); 006 union of two saved queries.
        Db.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (SocialSecurityNo, Wages, EFiled) VALUES ('111', 100.25, True)")
        ' CREATE PROCEDURE saves a query. Worked with Wages 100.25: W is 10025, and Rest is
        ' IIF(1500 - 100.25 <= 0, 0, 1398.75...) — more exactly, 1500 - 100.25 = 1399.75, which is
        ' not at most 0, so Rest is 1399.75.
        Assert.True(Db.ExecuteSQLStatement("CREATE PROCEDURE qryA(parDateTo varchar(10),parEntityID long) AS SELECT [tblF499R2W2]![Wages]*100 AS W, IIF(1500 - IIF(Wages IS Null,0,Wages)<=0,0,1500 - Wages) AS Rest FROM tblF499R2W2 WHERE EFiled = True;"), Db.returnedException?.Message)
        Assert.True(Db.ExecuteSQLStatement("CREATE PROCEDURE qryB AS SELECT [tblF499R2W2]![Wages]*100 AS W, 0 AS Rest FROM tblF499R2W2;"))
        ' UNION drops duplicate rows, but qryA's row (10025, 1399.75) differs from qryB's row
        ' (10025, 0), so two rows remain.
        Assert.True(Db.ExecuteSQLStatement("CREATE PROCEDURE qryU AS SELECT * FROM(qryA) UNION SELECT * FROM qryB;"), Db.returnedException?.Message)
        Assert.Equal(2, Table("SELECT * FROM qryU").Rows.Count)
        Assert.Equal(1399.75, CDbl(Db.ExecuteSQLScalar("SELECT Rest FROM qryA")))
        Using cn As New OleDbConnection(ConnStr)
            cn.Open()
            ' Runs the saved query as a stored procedure. ExecuteScalar returns the first column
            ' of the first row, which is W, 10025.
            Dim cmd As New OleDbCommand("qryA", cn) With {.CommandType = CommandType.StoredProcedure}
            Assert.Equal(10025.0, CDbl(cmd.ExecuteScalar()))
        End Using
        Assert.True(Db.ExecuteSQLStatement("DROP PROCEDURE qryU"))
        Assert.False(Db.TableExists("qryU"))
    End Sub

    <Fact>
    Public Sub AlterTable_AddsMoneyAndBitColumnsWithDefault()
        ' 005/012 modUtilities: "ALTER TABLE tblF4806X ADD COLUMN BankAnswer bit DEFAULT 0", "... money DEFAULT 0"
        Db.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (SocialSecurityNo) VALUES ('111')")
        ' Jet's DDL accepts bit and money as type names. The row inserted before these columns
        ' existed reads False and 0 afterwards.
        Assert.True(Db.ExecuteSQLStatement("ALTER TABLE tblF499R2W2 ADD COLUMN BankAnswer bit DEFAULT 0"))
        Assert.True(Db.ExecuteSQLStatement("ALTER TABLE tblF499R2W2 ADD COLUMN F499R311 money DEFAULT 0"))
        Dim r = Table("SELECT BankAnswer, F499R311 FROM tblF499R2W2").Rows(0)
        Assert.Equal(Of Object)(False, r("BankAnswer"))
        ' A money column comes back as Decimal.
        Assert.Equal(Of Object)(0D, r("F499R311"))
    End Sub

    <Fact>
    Public Sub AdapterRoundTrip_IdentityThroughRowUpdated_AndOriginalValues()
        ' 015 modUtilities.UpdateDataset + OnRowUpdate: command builder, "SELECT @@IDENTITY" on RowUpdated.
        Using cn As New OleDbConnection(ConnStr)
            Dim da As New OleDbDataAdapter("SELECT * FROM tblF499R2W2", cn)
            ' Jet does not return generated keys with the insert. After each inserted row,
            ' @@IDENTITY on the same open connection gives its new COUNTER value, which is written
            ' into the row so the later update and delete find it.
            AddHandler da.RowUpdated, Sub(s, e)
                                          If e.StatementType = StatementType.Insert Then e.Row("F499R2W2ID") = CLng(New OleDbCommand("SELECT @@IDENTITY", cn).ExecuteScalar())
                                      End Sub
            Dim ds As New DataSet
            da.Fill(ds, "tblF499R2W2")
            Dim cb As New OleDbCommandBuilder(da)
            ' The commands are taken from the builder once and set on the adapter before the first
            ' Update.
            da.InsertCommand = cb.GetInsertCommand : da.UpdateCommand = cb.GetUpdateCommand : da.DeleteCommand = cb.GetDeleteCommand
            Dim t = ds.Tables(0)
            For Each ssn In {"111", "222"}
                Dim r = t.NewRow() : r("SocialSecurityNo") = ssn : r("Wages") = 12.5D : r("EFiled") = True : r("EFiledDate") = #3/15/2011# : t.Rows.Add(r)
            Next
            da.Update(ds, "tblF499R2W2")
            ' The rows are marked unchanged, so the next Update sends only the wage change and the
            ' delete.
            ds.AcceptChanges()
            ' The table is fresh, so the two inserts get IDs 1 and 2.
            Assert.Equal({1, 2}, t.AsEnumerable().Select(Function(r) CInt(r("F499R2W2ID"))).ToArray())
            t.Rows(0)("Wages") = 20D
            t.Rows(1).Delete()
            ' The update finds row 0 through its key. Row 1 is deleted, which leaves one row with
            ' wages of 20.
            da.Update(ds, "tblF499R2W2")
        End Using
        ' Jet stores True as -1, so this matches the remaining row.
        Dim back = Table("SELECT * FROM tblF499R2W2 WHERE EFiled = -1")
        Assert.Equal(1, back.Rows.Count)
        Assert.Equal(Of Object)(20D, back.Rows(0)("Wages"))
        Assert.Equal(Of Object)(#3/15/2011#, back.Rows(0)("EFiledDate"))
        Assert.Equal(GetType(Boolean), back.Columns("EFiled").DataType)
    End Sub

    <Fact>
    Public Sub BadSql_RaisesOleDbException_AndOledbDatabasesReportsIt()
        Using cn As New OleDbConnection(ConnStr)
            cn.Open()
            ' "Call New ..." lets a method be called on a new object as a statement.
            Dim ex = Assert.Throws(Of OleDbException)(Sub() Call New OleDbCommand("SELECT Missing FROM tblMissing", cn).ExecuteNonQuery())
            Assert.Contains("tblMissing", ex.Message)
        End Using
        ' The helper reports failure by returning False instead of throwing, and it keeps the
        ' exception in returnedException.
        Assert.False(Db.ExecuteSQLStatement("INSERT INTO tblMissing VALUES (1)"))
        Assert.IsType(Of OleDbException)(Db.returnedException)
    End Sub

End Class
