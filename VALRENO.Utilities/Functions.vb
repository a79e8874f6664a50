Imports System.Globalization
Imports System.Text

''' <summary>
''' Field formatting and checks shared by the forms and the e-file records. The members are
''' Shared, so both an instance (New Functions) and Imports VALRENO.Utilities.Functions reach
''' them; DataRowChanged and GenerateTableScript are instance members because the C# plugin
''' calls them through an instance.
''' </summary>
Public Class Functions

    ''' <summary>
    ''' Nothing or DBNull.
    ''' </summary>
    Public Shared Function IsNull(ByVal Value As Object) As Boolean
        Return Value Is Nothing OrElse IsDBNull(Value)
    End Function

    ''' <summary>
    ''' ReturnValue when Value is Nothing or DBNull, else Value.
    ''' </summary>
    Public Shared Function IsNull(ByVal Value As Object, ByVal ReturnValue As Object) As Object
        If IsNull(Value) Then Return ReturnValue
        Return Value
    End Function

    ''' <summary>
    ''' A fixed-width text field: upper case, padded on the right with Filler, cut to FixLength.
    ''' </summary>
    Public Shared Function FillBlanks(ByVal Value As Object, ByVal FixLength As Integer, Optional ByVal Filler As String = " ") As String
        Dim Data As String = UCase(CStr(IsNull(Value, "")))
        If Data.Length >= FixLength Then Return Left(Data, FixLength)
        Return Data & String.Concat(Enumerable.Repeat(Filler, FixLength - Data.Length))
    End Function

    ''' <summary>
    ''' A fixed-width amount field: rounded to cents, written with two implied decimals (or with
    ''' the decimal point when IncludeDecPos), a leading "-" for negatives, then filled on the left
    ''' up to FixLength. A value too long for the field keeps its left FixLength characters.
    ''' </summary>
    Public Shared Function FillCurrency(ByVal Value As Decimal, ByVal FixLength As Integer, Optional ByVal Filler As String = "0", Optional ByVal IncludeDecPos As Boolean = False) As String
        Dim Sign As String = If(Value < 0, "-", "")
        Dim Amount As Decimal = Decimal.Round(Math.Abs(Value), 2, MidpointRounding.AwayFromZero)
        Dim Data As String
        If IncludeDecPos Then Data = Amount.ToString("0.00", CultureInfo.InvariantCulture) Else Data = Decimal.ToInt64(Amount * 100).ToString(CultureInfo.InvariantCulture)
        Dim size As Integer = Data.Length + Sign.Length
        If size >= FixLength Then Return Left(Sign & Data, FixLength)
        Return Sign & String.Concat(Enumerable.Repeat(Filler, FixLength - size)) & Data
    End Function

    ''' <summary>
    ''' Upper case with the Spanish accents and Ñ turned into plain letters, as the e-file
    ''' records take them.
    ''' </summary>
    Public Shared Function CleanString(ByVal parString As String) As String
        Dim newstr As New StringBuilder()
        For Each ch As Char In If(parString, "")
            Select Case ch
                Case "Ñ"c, "ñ"c
                    ch = "N"c
                Case "Á"c, "á"c
                    ch = "A"c
                Case "É"c, "é"c
                    ch = "E"c
                Case "Í"c, "í"c
                    ch = "I"c
                Case "Ó"c, "ó"c
                    ch = "O"c
                Case "Ú"c, "Ü"c, "ú"c, "ü"c
                    ch = "U"c
            End Select
            newstr.Append(Char.ToUpperInvariant(ch))
        Next
        Return newstr.ToString()
    End Function

    ''' <summary>
    ''' Cuts Number to Digits decimals as the product's RoundBehavior setting says: "Truncate"
    ''' drops the extra digits, anything else ("Round") rounds half away from zero, so 10.005
    ''' becomes 10.00 or 10.01.
    ''' </summary>
    Public Shared Function Round(ByVal RoundBehavior As String, ByVal Number As Decimal, ByVal Digits As Integer) As Decimal
        If String.Equals(RoundBehavior, "Truncate", StringComparison.OrdinalIgnoreCase) Then
            Dim factor As Decimal = CDec(10 ^ Digits)
            Return Decimal.Truncate(Number * factor) / factor
        End If
        Return Decimal.Round(Number, Digits, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' The annual host's install path with only its last "ANN" replaced, e.g. by "INFO" or "PAY" for
    ''' the sibling application's folder: "C:\JOANNA\ANN" becomes "C:\JOANNA\INFO". A path without
    ''' "ANN" is returned as it is.
    ''' </summary>
    Public Shared Function ReplaceLastANN(ByVal path As String, ByVal replacement As String) As String
        Dim i As Integer = path.LastIndexOf("ANN", StringComparison.Ordinal)
        If i < 0 Then Return path
        Return path.Remove(i, 3).Insert(i, replacement)
    End Function

    ''' <summary>
    ''' Text for a LIKE pattern of a RowFilter, matched as typed: quotes doubled, and *, %, [ and ]
    ''' put in brackets, so "O'NEIL*" gives "O''NEIL[*]".
    ''' </summary>
    Public Shared Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New StringBuilder(value.Length)
        For Each c As Char In value
            Select Case c
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' True when the row holds edits not yet saved: its proposed (or current) values differ from
    ''' the original ones, or, for a new row, from the column defaults.
    ''' </summary>
    Public Function DataRowChanged(ByVal Row As DataRow) As Boolean
        If Row Is Nothing Then Return False
        Dim NowVersion As DataRowVersion
        If Row.HasVersion(DataRowVersion.Proposed) Then
            NowVersion = DataRowVersion.Proposed
        ElseIf Row.HasVersion(DataRowVersion.Current) Then
            NowVersion = DataRowVersion.Current
        Else
            Return False
        End If
        Dim HasOriginal As Boolean = Row.HasVersion(DataRowVersion.Original)
        For Each col As DataColumn In Row.Table.Columns
            If col.Expression <> "" Then Continue For
            If HasOriginal Then
                If Not Object.Equals(Row(col, NowVersion), Row(col, DataRowVersion.Original)) Then Return True
            ElseIf Not col.AutoIncrement Then
                If Not Object.Equals(Row(col, NowVersion), col.DefaultValue) Then Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' The keys to send for a key pressed on a form: Enter moves on to the next field like Tab.
    ''' </summary>
    Public Shared Function KeyEvent(ByVal Key As Keys) As String
        If Key = Keys.Enter Then Return "{TAB}"
        Return ""
    End Function

    ''' <summary>
    ''' True when the digits of Value hold Count equal digits in a row (111111111).
    ''' </summary>
    Public Shared Function IsRepetitiveNumber(ByVal Value As String, ByVal Count As Integer) As Boolean
        Return LongestRun(Value, 0) >= Count
    End Function

    ''' <summary>
    ''' True when the digits of Value hold Count consecutive digits in a row, going up (123456789)
    ''' or down (987654321).
    ''' </summary>
    Public Shared Function IsConsecutiveNumber(ByVal Value As String, ByVal Count As Integer) As Boolean
        Return LongestRun(Value, 1) >= Count OrElse LongestRun(Value, -1) >= Count
    End Function

    Private Shared Function LongestRun(ByVal Value As String, ByVal Stepping As Integer) As Integer
        Dim Digits As Char() = If(Value, "").Where(Function(c) Char.IsDigit(c)).ToArray()
        Dim Best As Integer = If(Digits.Length > 0, 1, 0)
        Dim Run As Integer = 1
        For i As Integer = 1 To Digits.Length - 1
            If AscW(Digits(i)) - AscW(Digits(i - 1)) = Stepping Then Run += 1 Else Run = 1
            Best = Math.Max(Best, Run)
        Next
        Return Best
    End Function

    ''' <summary>
    ''' The CREATE TABLE statement (Access SQL) for a typed table: its columns with their types
    ''' and text sizes, the default values the typed table gives them, and its primary key.
    ''' </summary>
    Public Function GenerateTableScript(ByVal Table As DataTable) As String
        Dim cols As New List(Of String)
        For Each col As DataColumn In Table.Columns
            If col.Expression = "" Then cols.Add("[" & col.ColumnName & "] " & JetType(col) & JetDefault(col))
        Next
        If Table.PrimaryKey.Length > 0 Then
            cols.Add("CONSTRAINT [PK_" & Table.TableName & "] PRIMARY KEY (" & String.Join(", ", Table.PrimaryKey.Select(Function(c) "[" & c.ColumnName & "]")) & ")")
        End If
        Return "CREATE TABLE [" & Table.TableName & "] (" & String.Join(", ", cols) & ")"
    End Function

    ''' <summary>
    ''' The column's DEFAULT clause: a number, a yes/no (-1/0) or a text; none when it has no default (a Yes/No
    ''' column with none still holds No, as Jet's Yes/No fields are never Null).
    ''' </summary>
    Private Shared Function JetDefault(ByVal col As DataColumn) As String
        If IsNull(col.DefaultValue) OrElse col.AutoIncrement Then Return ""
        If TypeOf col.DefaultValue Is String Then Return " DEFAULT '" & CStr(col.DefaultValue).Replace("'", "''") & "'"
        If TypeOf col.DefaultValue Is Boolean Then Return If(CBool(col.DefaultValue), " DEFAULT -1", " DEFAULT 0")
        If IsNumeric(col.DefaultValue) Then Return " DEFAULT " & Convert.ToString(col.DefaultValue, CultureInfo.InvariantCulture)
        Return ""
    End Function

    Private Shared Function JetType(ByVal col As DataColumn) As String
        If col.AutoIncrement Then Return "COUNTER"
        Select Case Type.GetTypeCode(col.DataType)
            Case TypeCode.String, TypeCode.Char
                If col.MaxLength > 0 AndAlso col.MaxLength <= 255 Then Return "TEXT(" & col.MaxLength & ")"
                Return "MEMO"
            Case TypeCode.Boolean
                Return "BIT"
            Case TypeCode.Byte
                Return "BYTE"
            Case TypeCode.Int16, TypeCode.SByte
                Return "SHORT"
            Case TypeCode.Int32, TypeCode.UInt16, TypeCode.Int64, TypeCode.UInt32, TypeCode.UInt64
                Return "LONG"
            Case TypeCode.Single
                Return "SINGLE"
            Case TypeCode.Double
                Return "DOUBLE"
            Case TypeCode.Decimal
                Return "CURRENCY"
            Case TypeCode.DateTime
                Return "DATETIME"
        End Select
        If col.DataType Is GetType(Guid) Then Return "GUID"
        Return "LONGBINARY"
    End Function
End Class
