' Stand-in for the Access/Jet OLE DB provider: rewrites the Jet SQL the program sends into SQLite's
' dialect (outside string literals), and registers the Jet functions SQLite lacks.
Imports System.Globalization
Imports System.Text
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Friend NotInheritable Class JetSql

        Private Enum Kind
            Word
            Literal
            Bracket
            Number
            Symbol
        End Enum

        Private Class Tok
            Public K As Kind
            Public T As String
            Public Sub New(k As Kind, t As String)
                Me.K = k
                Me.T = t
            End Sub
            Public Function [Is](ParamArray words() As String) As Boolean
                If K <> Kind.Word AndAlso K <> Kind.Symbol Then Return False
                For Each w In words
                    If String.Equals(T, w, StringComparison.OrdinalIgnoreCase) Then Return True
                Next
                Return False
            End Function
        End Class

        ''' <summary>How dates are stored: the text the SQLite reader parses back as DateTime, ordered as text.</summary>
        Friend Shared Function DateText(d As DateTime) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        Friend Shared Function IsDdl(sql As String) As Boolean
            Dim s = sql.TrimStart().ToUpperInvariant()
            Return s.StartsWith("CREATE", StringComparison.Ordinal) OrElse s.StartsWith("ALTER", StringComparison.Ordinal) OrElse s.StartsWith("DROP", StringComparison.Ordinal)
        End Function

        Private Shared ReadOnly Renames As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"IsNull", "JetIsNull"}, {"CDate", "JetCDate"}, {"Date", "JetDate"}, {"Time", "JetTime"}, {"Now", "JetNow"},
            {"Mid", "substr"}, {"Len", "length"}, {"UCase", "upper"}, {"LCase", "lower"}}

        ' A Jet Yes/No column never holds Null: left out of an insert, or set to Null, it holds No.
        Private Const YesNo As String = "BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0"

        Private Shared ReadOnly DdlTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"TEXT", "TEXT COLLATE NOCASE"}, {"VARCHAR", "TEXT COLLATE NOCASE"}, {"CHAR", "TEXT COLLATE NOCASE"}, {"MEMO", "TEXT COLLATE NOCASE"},
            {"LONGTEXT", "TEXT COLLATE NOCASE"},
            {"CURRENCY", "CURRENCY"}, {"MONEY", "CURRENCY"}, {"YESNO", YesNo}, {"BIT", YesNo}, {"LOGICAL", YesNo},
            {"LONG", "INTEGER"}, {"INTEGER", "INTEGER"}, {"INT", "INTEGER"}, {"SHORT", "SMALLINT"}, {"SMALLINT", "SMALLINT"},
            {"BYTE", "TINYINT"}, {"DOUBLE", "DOUBLE"}, {"FLOAT", "DOUBLE"}, {"SINGLE", "REAL"}, {"REAL", "REAL"},
            {"DATETIME", "DATETIME"}, {"DATE", "DATETIME"}, {"COUNTER", "INTEGER PRIMARY KEY AUTOINCREMENT"},
            {"AUTOINCREMENT", "INTEGER PRIMARY KEY AUTOINCREMENT"}}

        ' Words that end an operand of "&" or start one.
        Private Shared ReadOnly Stops As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            ",", ";", "=", "<", ">", "<>", "<=", ">=", "&", "AND", "OR", "NOT", "SELECT", "DISTINCT", "WHERE", "ON", "SET",
            "WHEN", "THEN", "ELSE", "END", "HAVING", "BY", "LIKE", "BETWEEN", "IS", "AS", "FROM", "ORDER", "GROUP",
            "UNION", "INNER", "LEFT", "RIGHT", "JOIN", "VALUES", "IN"}

        Private Shared Function Tokens(sql As String) As List(Of Tok)
            Dim list As New List(Of Tok)
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim sb As New StringBuilder()
                    Dim j As Integer = i + 1
                    While j < sql.Length
                        If sql(j) = c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = c Then
                                sb.Append(c) : j += 2 : Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(sql(j))
                        j += 1
                    End While
                    list.Add(New Tok(Kind.Literal, "'" & sb.ToString().Replace("'", "''") & "'"))
                    i = j + 1
                ElseIf c = "["c Then
                    Dim j = sql.IndexOf("]"c, i)
                    If j < 0 Then j = sql.Length - 1
                    list.Add(New Tok(Kind.Bracket, sql.Substring(i, j - i + 1)))
                    i = j + 1
                ElseIf c = "#"c AndAlso sql.IndexOf("#"c, i + 1) > i AndAlso DateLiteral(sql.Substring(i + 1, sql.IndexOf("#"c, i + 1) - i - 1)) IsNot Nothing Then
                    Dim j = sql.IndexOf("#"c, i + 1)
                    list.Add(New Tok(Kind.Literal, DateLiteral(sql.Substring(i + 1, j - i - 1))))
                    i = j + 1
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c Then
                    Dim j As Integer = i
                    While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "$"c)
                        j += 1
                    End While
                    list.Add(New Tok(Kind.Word, sql.Substring(i, j - i)))
                    i = j
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < sql.Length AndAlso Char.IsDigit(sql(i + 1)) AndAlso (list.Count = 0 OrElse list(list.Count - 1).K = Kind.Symbol)) Then
                    Dim j As Integer = i
                    While j < sql.Length AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                        j += 1
                    End While
                    list.Add(New Tok(Kind.Number, sql.Substring(i, j - i)))
                    i = j
                Else
                    Dim two As String = If(i + 1 < sql.Length, sql.Substring(i, 2), "")
                    If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "||" Then
                        list.Add(New Tok(Kind.Symbol, two)) : i += 2
                    Else
                        list.Add(New Tok(Kind.Symbol, c.ToString())) : i += 1
                    End If
                End If
            End While
            Return list
        End Function

        ''' <summary>#date# as text: Jet reads it US-style; the current culture as a fallback.</summary>
        Private Shared Function DateLiteral(text As String) As String
            Dim d As DateTime
            If DateTime.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return "'" & DateText(d) & "'"
            Return Nothing
        End Function

        ''' <summary>Jet SQL to SQLite SQL; count is the number of "?" parameters it holds.</summary>
        Friend Shared Function Rewrite(sql As String, connection As OleDbConnection, ByRef count As Integer) As String
            Dim t = Tokens(sql)
            count = 0
            If t.Count = 0 Then Return sql
            ' Statement forms.
            If t(0).Is("CREATE") AndAlso t.Count > 2 AndAlso t(1).Is("PROCEDURE", "PROC") Then
                t(1) = New Tok(Kind.Word, "VIEW")
                Dim asAt = t.FindIndex(Function(x) x.Is("AS"))
                ' The parenthesized parameter list is dropped because a SQLite view takes no
                ' parameters, so the result accepts no arguments where a Jet procedure does.
                If t.Count > 3 AndAlso t(3).Is("(") AndAlso asAt > 3 Then t.RemoveRange(3, asAt - 3)
            ElseIf t(0).Is("DROP") AndAlso t.Count > 1 AndAlso t(1).Is("PROCEDURE", "PROC") Then
                t(1) = New Tok(Kind.Word, "VIEW")
            ElseIf t(0).Is("EXEC", "EXECUTE") AndAlso t.Count > 1 Then
                t.RemoveAt(0)
                t.InsertRange(0, {New Tok(Kind.Word, "SELECT"), New Tok(Kind.Symbol, "*"), New Tok(Kind.Word, "FROM")})
            ElseIf t(0).Is("UPDATE") Then
                ' SET tbl.col = ... : SQLite takes only the column name.
                Dim depth As Integer = 0
                Dim i As Integer = t.FindIndex(Function(x) x.Is("SET")) + 1
                While i > 0 AndAlso i + 3 < t.Count AndAlso Not (depth = 0 AndAlso t(i).Is("WHERE"))
                    If t(i).Is("(") Then depth += 1
                    If t(i).Is(")") Then depth -= 1
                    If depth = 0 AndAlso (t(i - 1).Is("SET") OrElse t(i - 1).Is(",")) AndAlso t(i + 1).Is(".") AndAlso t(i + 3).Is("=") Then t.RemoveRange(i, 2)
                    i += 1
                End While
            ElseIf t(0).Is("DELETE") Then
                Dim f = t.FindIndex(Function(x) x.Is("FROM"))
                If f > 1 Then t.RemoveRange(1, f - 1)
            ElseIf (t(0).Is("CREATE") OrElse t(0).Is("ALTER")) AndAlso t.Count > 1 AndAlso t(1).Is("TABLE") Then
                Dim counter As Boolean = False
                For i As Integer = 3 To t.Count - 1
                    Dim mapped As String = Nothing
                    If i < t.Count AndAlso t(i).K = Kind.Word AndAlso t(i - 1).K <> Kind.Symbol AndAlso Not t(i - 1).Is("KEY", "TABLE", "COLUMN", "CONSTRAINT", "ADD") AndAlso DdlTypes.TryGetValue(t(i).T, mapped) Then
                        If mapped.Contains("AUTOINCREMENT") Then
                            counter = True
                            If i + 1 < t.Count AndAlso t(i + 1).Is("PRIMARY") OrElse i + 3 < t.Count AndAlso t(i + 1).Is("CONSTRAINT") AndAlso t(i + 3).Is("PRIMARY") Then mapped = "INTEGER"
                        End If
                        t(i) = New Tok(Kind.Word, mapped)
                        ' A size such as TEXT(50), or a two-number precision on the next line, is
                        ' removed and SQLite enforces no length, so text longer than the size is
                        ' stored where Jet rejects it.
                        If i + 3 < t.Count AndAlso t(i + 1).Is("(") AndAlso t(i + 3).Is(")") Then t.RemoveRange(i + 1, 3)
                        If i + 5 < t.Count AndAlso t(i + 1).Is("(") AndAlso t(i + 5).Is(")") Then t.RemoveRange(i + 1, 5)
                    End If
                Next
                ' A COUNTER column is SQLite's primary key: a table-level "[CONSTRAINT name] PRIMARY KEY (col)" would be a second one.
                Dim pk = t.FindIndex(Function(x) x.Is("PRIMARY"))
                If counter AndAlso pk > 2 AndAlso pk + 2 < t.Count AndAlso t(pk + 2).Is("(") AndAlso (t(pk - 1).Is(",") OrElse t(pk - 2).Is("CONSTRAINT")) Then
                    Dim start = If(t(pk - 2).Is("CONSTRAINT"), pk - 3, pk - 1)
                    t.RemoveRange(start, t.FindIndex(pk, Function(x) x.Is(")")) - start + 1)
                End If
            End If
            InlineAliases(t)
            ' Words, functions and operators.
            Dim k As Integer = 0
            While k < t.Count
                Dim x = t(k)
                Dim nextIsParen = k + 1 < t.Count AndAlso t(k + 1).Is("(")
                If x.Is("True") Then
                    t(k) = New Tok(Kind.Number, "-1")
                ElseIf x.Is("False") Then
                    t(k) = New Tok(Kind.Number, "0")
                ElseIf x.Is("DISTINCTROW") Then
                    ' DISTINCTROW is removed, not emulated: across a join, rows that come from the
                    ' same source record stay repeated, where Jet returns each such record once.
                    t.RemoveAt(k) : Continue While
                ElseIf x.Is("@@IDENTITY") Then
                    t(k) = New Tok(Kind.Word, "last_insert_rowid()")
                ElseIf x.Is("/") Then
                    ' Jet's "/" always divides as floating point; SQLite's divides integers as integers.
                    t.InsertRange(k, {New Tok(Kind.Symbol, "*"), New Tok(Kind.Number, "1.0")})
                    k += 2
                ElseIf x.Is("!") Then
                    t(k) = New Tok(Kind.Symbol, ".")
                ElseIf x.Is("?") Then
                    count += 1
                ElseIf x.K = Kind.Word AndAlso nextIsParen AndAlso Renames.ContainsKey(x.T) AndAlso (k = 0 OrElse Not t(k - 1).Is(".")) Then
                    t(k) = New Tok(Kind.Word, Renames(x.T))
                End If
                k += 1
            End While
            Concatenate(t, connection)
            Dim sb As New StringBuilder()
            For Each x In t
                If sb.Length > 0 Then sb.Append(" "c)
                sb.Append(x.T)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' Jet lets a select item name an alias given by an earlier item of the same list; SQLite doesn't, so the alias
        ''' is replaced by its expression. A bare "tbl.col" item gets its name "AS col", as Jet names it.
        ''' </summary>
        Private Shared Sub InlineAliases(t As List(Of Tok))
            For s As Integer = t.Count - 1 To 0 Step -1
                If Not t(s).Is("SELECT") Then Continue For
                Dim aliases As New Dictionary(Of String, List(Of Tok))(StringComparer.OrdinalIgnoreCase)
                Dim depth As Integer = 0, itemStart As Integer = s + 1, j As Integer = s + 1
                While itemStart < t.Count AndAlso t(itemStart).Is("DISTINCT", "DISTINCTROW", "ALL", "TOP")
                    itemStart += If(t(itemStart).Is("TOP"), 2, 1)
                End While
                While j < t.Count
                    Dim x = t(j)
                    If x.Is("(") Then depth += 1
                    If x.Is(")") Then depth -= 1
                    If depth < 0 OrElse (depth = 0 AndAlso (x.Is(",") OrElse x.Is("FROM"))) Then
                        If j - itemStart > 2 AndAlso t(j - 2).Is("AS") Then aliases(t(j - 1).T.Trim("["c, "]"c)) = t.GetRange(itemStart, j - 2 - itemStart)
                        ' Jet names "tbl.col" col; SQLite may name it col:1 when tbl sits in a nested join.
                        If j - itemStart = 3 AndAlso t(itemStart + 1).Is(".") AndAlso t(itemStart + 2).K <> Kind.Symbol Then
                            t.InsertRange(j, {New Tok(Kind.Word, "AS"), t(itemStart + 2)})
                            j += 2
                        End If
                        If Not x.Is(",") Then Exit While
                        itemStart = j + 1
                    ElseIf (x.K = Kind.Word OrElse x.K = Kind.Bracket) AndAlso aliases.ContainsKey(x.T.Trim("["c, "]"c)) AndAlso Not t(j - 1).Is(".", "AS") AndAlso Not (j + 1 < t.Count AndAlso t(j + 1).Is(".", "(")) Then
                        Dim expr = aliases(x.T.Trim("["c, "]"c))
                        t.RemoveAt(j)
                        t.Insert(j, New Tok(Kind.Symbol, ")"))
                        t.InsertRange(j, expr)
                        t.Insert(j, New Tok(Kind.Symbol, "("))
                        j += expr.Count + 1
                    End If
                    j += 1
                End While
            Next
        End Sub

        ''' <summary>
        ''' Jet's string operators: "a &amp; b" joins with Null taken as empty; "+" joins two strings with Null
        ''' giving Null (SQLite's ||), else adds. A "+" counts as joining when a side is a string literal or a text column.
        ''' </summary>
        Private Shared Sub Concatenate(t As List(Of Tok), connection As OleDbConnection)
            Do
                Dim amp = t.FindIndex(Function(x) x.Is("&"))
                If amp < 0 Then Exit Do
                ' Start of the first operand.
                Dim s As Integer = amp - 1, depth As Integer = 0
                While s >= 0
                    If t(s).Is(")") Then
                        depth += 1
                    ElseIf t(s).Is("(") Then
                        If depth = 0 Then Exit While
                        depth -= 1
                    ElseIf depth = 0 AndAlso Stops.Contains(t(s).T) AndAlso t(s).K <> Kind.Literal AndAlso t(s).K <> Kind.Bracket Then
                        Exit While
                    End If
                    s -= 1
                End While
                s += 1
                ' Operands up to the end of the chain.
                Dim operands As New List(Of List(Of Tok))
                Dim current As New List(Of Tok)
                Dim e As Integer = s
                depth = 0
                While e < t.Count
                    Dim x = t(e)
                    If x.Is("(") Then
                        depth += 1
                    ElseIf x.Is(")") Then
                        If depth = 0 Then Exit While
                        depth -= 1
                    ElseIf depth = 0 AndAlso x.Is("&") Then
                        operands.Add(current) : current = New List(Of Tok) : e += 1 : Continue While
                    ElseIf depth = 0 AndAlso Stops.Contains(x.T) AndAlso x.K <> Kind.Literal AndAlso x.K <> Kind.Bracket Then
                        Exit While
                    End If
                    current.Add(x)
                    e += 1
                End While
                operands.Add(current)
                Dim joined As New List(Of Tok) From {New Tok(Kind.Symbol, "(")}
                For i As Integer = 0 To operands.Count - 1
                    If i > 0 Then joined.Add(New Tok(Kind.Symbol, "||"))
                    joined.Add(New Tok(Kind.Word, "IFNULL"))
                    joined.Add(New Tok(Kind.Symbol, "("))
                    joined.AddRange(operands(i))
                    joined.Add(New Tok(Kind.Symbol, ","))
                    joined.Add(New Tok(Kind.Literal, "''"))
                    joined.Add(New Tok(Kind.Symbol, ")"))
                Next
                joined.Add(New Tok(Kind.Symbol, ")"))
                t.RemoveRange(s, e - s)
                t.InsertRange(s, joined)
            Loop
            For i As Integer = 1 To t.Count - 2
                ' Only a string literal or a column the connection reports as text makes "+" a
                ' join; with a parameter, a function call or a parenthesized expression on both
                ' sides it stays an addition, where Jet decides by the values' type at run time.
                If t(i).Is("+") AndAlso (IsText(t, i - 1, False, connection) OrElse IsText(t, i + 1, True, connection)) Then t(i) = New Tok(Kind.Symbol, "||")
            Next
        End Sub

        Private Shared Function IsText(t As List(Of Tok), i As Integer, forward As Boolean, connection As OleDbConnection) As Boolean
            Dim x = t(i)
            If x.K = Kind.Literal Then Return True
            If x.K <> Kind.Word AndAlso x.K <> Kind.Bracket Then Return False
            Dim table As String = "", column As String
            If forward Then
                If i + 1 < t.Count AndAlso t(i + 1).Is("(") Then Return False
                If i + 2 < t.Count AndAlso t(i + 1).Is(".") Then table = x.T : column = t(i + 2).T Else column = x.T
            Else
                column = x.T
                If i >= 2 AndAlso t(i - 1).Is(".") Then table = t(i - 2).T
            End If
            Dim v = connection.IsTextColumn(table.Trim("["c, "]"c), column.Trim("["c, "]"c))
            Return v.HasValue AndAlso v.Value
        End Function

    End Class

    ''' <summary>The Jet functions the program's SQL calls that SQLite lacks.</summary>
    Friend NotInheritable Class JetFunctions
        Private Shared _registered As Boolean

        Friend Shared Sub RegisterAll()
            If _registered Then Return
            _registered = True
            For Each t In {GetType(JetIsNull), GetType(JetCDate), GetType(JetDate), GetType(JetTime), GetType(JetNow)}
                SqliteFunction.RegisterFunction(t)
            Next
        End Sub

        <SqliteFunction(Name:="JetIsNull", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class JetIsNull
            Inherits SqliteFunction
            Public Overrides Function Invoke(args() As Object) As Object
                Return If(args(0) Is Nothing OrElse TypeOf args(0) Is DBNull, -1, 0)
            End Function
        End Class

        <SqliteFunction(Name:="JetCDate", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class JetCDate
            Inherits SqliteFunction
            Public Overrides Function Invoke(args() As Object) As Object
                ' A number is an OLE Automation date (cdate(1/1/1950) in the program's SQL is one); text is
                ' read in the current culture. What can't be read gives Null: a callback must not throw.
                If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
                If TypeOf args(0) Is Long OrElse TypeOf args(0) Is Double Then Return JetSql.DateText(DateTime.FromOADate(Convert.ToDouble(args(0))))
                Dim s = Convert.ToString(args(0), CultureInfo.InvariantCulture)
                Dim d As DateTime
                If DateTime.TryParseExact(s, "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return s
                If DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return JetSql.DateText(d)
                ' Jet's CDate raises a type mismatch on unreadable text instead of giving Null.
                Return DBNull.Value
            End Function
        End Class

        <SqliteFunction(Name:="JetDate", Arguments:=0, FuncType:=FunctionType.Scalar)>
        Private Class JetDate
            Inherits SqliteFunction
            Public Overrides Function Invoke(args() As Object) As Object
                Return JetSql.DateText(DateTime.Today)
            End Function
        End Class

        <SqliteFunction(Name:="JetTime", Arguments:=0, FuncType:=FunctionType.Scalar)>
        Private Class JetTime
            Inherits SqliteFunction
            Public Overrides Function Invoke(args() As Object) As Object
                Return JetSql.DateText(New DateTime(1899, 12, 30) + DateTime.Now.TimeOfDay)
            End Function
        End Class

        <SqliteFunction(Name:="JetNow", Arguments:=0, FuncType:=FunctionType.Scalar)>
        Private Class JetNow
            Inherits SqliteFunction
            Public Overrides Function Invoke(args() As Object) As Object
                Return JetSql.DateText(DateTime.Now)
            End Function
        End Class

    End Class

End Namespace
