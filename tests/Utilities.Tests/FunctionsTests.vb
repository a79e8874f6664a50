Imports VALRENO.Utilities
Imports Xunit

Public Class FunctionsTests

    <Fact>
    Public Sub FillBlanks_UpperCasesPadsAndCuts()
        ' Values are upper-cased, padded on the right with spaces to the length, and cut from the
        ' right when longer. A DBNull input yields the pad character repeated, here "000".
        Assert.Equal("ABC  ", Functions.FillBlanks("abc", 5))
        Assert.Equal("ABCD", Functions.FillBlanks("abcdef", 4))
        Assert.Equal("000", Functions.FillBlanks(DBNull.Value, 3, "0"))
    End Sub

    <Fact>
    Public Sub FillCurrency_ImpliedCentsSignFirstLeftFill()
        ' The amount becomes implied cents with halves rounded away from zero: 12.345 × 100 =
        ' 1234.5 → 1235, which is then left-filled with zeros to 10. A negative sign takes the
        ' first position, ahead of the fill.
        Assert.Equal("0000001235", Functions.FillCurrency(12.345D, 10))
        Assert.Equal("-000001235", Functions.FillCurrency(-12.345D, 10))
        ' With the last argument True, the decimal point is kept with two places ("12.30") and the
        ' fill here is spaces.
        Assert.Equal("  12.30", Functions.FillCurrency(12.3D, 7, " ", True))
        ' -123456 becomes -12345600 cents. Width 5 leaves room for the sign and four digits, kept
        ' from the left, giving "-1234".
        Assert.Equal("-1234", Functions.FillCurrency(-123456D, 5))
    End Sub

    <Fact>
    Public Sub Round_FollowsTheRoundBehaviorSetting()
        ' "Round" rounds midpoints away from zero (10.005 → 10.01, where banker's rounding would
        ' give 10.00). "Truncate" drops extra digits toward zero for both signs.
        Assert.Equal(10.01D, Functions.Round("Round", 10.005D, 2))
        Assert.Equal(-10.01D, Functions.Round("Round", -10.005D, 2))
        Assert.Equal(10D, Functions.Round("Truncate", 10.009D, 2))
        Assert.Equal(-10D, Functions.Round("Truncate", -10.009D, 2))
    End Sub

    <Fact>
    Public Sub CleanString_PlainUpperCase()
        ' Accents and diaereses are removed and letters are upper-cased, while punctuation and
        ' spaces stay.
        Assert.Equal("PENA MUNIZ, ANGEL U.", Functions.CleanString("Peña Muñiz, Ángel ü."))
    End Sub

    <Theory>
    <InlineData("111-11-1111", True, False)>
    <InlineData("123456789", False, True)>
    <InlineData("987654321", False, True)>
    <InlineData("123456780", False, False)>
    Public Sub SSN_RepetitiveAndConsecutive(ssn As String, repetitive As Boolean, consecutive As Boolean)
        ' Dashes are skipped, so "111-11-1111" counts as nine equal digits. A full ascending or
        ' descending run counts as consecutive, while a run with its last digit off (…780) matches
        ' neither.
        Assert.Equal(repetitive, Functions.IsRepetitiveNumber(ssn, 9))
        Assert.Equal(consecutive, Functions.IsConsecutiveNumber(ssn, 9))
    End Sub

    <Fact>
    Public Sub KeyEvent_EnterMovesLikeTab()
        ' Enter maps to the SendKeys code for Tab, so it moves focus to the next field; other keys
        ' give an empty string.
        Assert.Equal("{TAB}", Functions.KeyEvent(Keys.Enter))
        Assert.Equal("", Functions.KeyEvent(Keys.A))
    End Sub

    <Fact>
    Public Sub DataRowChanged_OnlyForRealEdits()
        Dim t As New DataTable("tblPayees")
        t.Columns.Add("ID", GetType(Integer)).AutoIncrement = True
        t.Columns.Add("Name", GetType(String))
        Dim f As New Functions()
        Dim fresh = t.NewRow()
        ' A detached new row with no values set is unchanged, and setting a column marks it
        ' changed.
        Assert.False(f.DataRowChanged(fresh))
        fresh("Name") = "A"
        Assert.True(f.DataRowChanged(fresh))
        t.Rows.Add(fresh)
        t.AcceptChanges()
        ' After AcceptChanges, writing the value the row already holds during an edit doesn't
        ' count; only a different proposed value does, and after EndEdit the row stays changed.
        fresh.BeginEdit()
        fresh("Name") = "A"
        Assert.False(f.DataRowChanged(fresh))
        fresh("Name") = "B"
        Assert.True(f.DataRowChanged(fresh))
        fresh.EndEdit()
        Assert.True(f.DataRowChanged(fresh))
    End Sub

    <Fact>
    Public Sub GenerateTableScript_TypesSizesAndKey()
        Dim t As New DataTable("tblX")
        Dim id = t.Columns.Add("ID", GetType(Integer))
        id.AutoIncrement = True
        t.Columns.Add("Name", GetType(String)).MaxLength = 40
        t.Columns.Add("Amount", GetType(Decimal))
        t.Columns.Add("Done", GetType(Boolean))
        t.PrimaryKey = {id}
        ' Expected mapping: auto-increment Integer → COUNTER, String with MaxLength → TEXT(n),
        ' Decimal → CURRENCY, Boolean → BIT. The primary key becomes a constraint named PK_ plus
        ' the table name.
        Dim sql = New Functions().GenerateTableScript(t)
        Assert.Equal("CREATE TABLE [tblX] ([ID] COUNTER, [Name] TEXT(40), [Amount] CURRENCY, [Done] BIT, CONSTRAINT [PK_tblX] PRIMARY KEY ([ID]))", sql)

        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".I11")
        Dim mdb As New MdbManagement
        ' The script then runs against a freshly created database file through OLE DB to prove the
        ' DDL is accepted. ExecuteSQLStatement reports failure as False, as the insert into a
        ' missing table shows.
        Assert.True(mdb.CreateMDBFile(mdb.CreateConnectionString(file, "")))
        Dim conn As New OleDb.OleDbConnection(mdb.CreateConnectionString(file, ""))
        Assert.True(ExecuteSQLStatement(sql, conn))
        Assert.True(ExecuteSQLStatement("INSERT INTO tblX (Name, Amount, Done) VALUES ('Ana', 12.5, True)", conn))
        Assert.False(ExecuteSQLStatement("INSERT INTO tblNone (Name) VALUES ('x')", conn))
        Dim back As New DataTable
        Call New OleDb.OleDbDataAdapter("SELECT * FROM tblX", conn).Fill(back)
        ' Reading the row back checks that CURRENCY and BIT keep 12.5 and True.
        Assert.Equal(12.5D, back.Rows(0)("Amount"))
        Assert.Equal(True, back.Rows(0)("Done"))
        conn.Close()
    End Sub
End Class
