' Flattens the first row of a table into a one-row DataTable. Each captioned column is split into
' fixed-width single-character columns named ColumnName_1, ColumnName_2 and so on. CreateDividedDS
' copies other columns unchanged and passes captioned ones to AddDivided.
Imports System.Data
Imports System.Globalization
Public Class DivideByFields

    Public Function CreateDividedDS(ByVal dsToDivide As DataSet, ByVal TableName As String) As DataTable
        ' Only the first row is used; an empty table throws here.
        Dim row As DataRow = dsToDivide.Tables(TableName).Rows(0)

        Dim dtDividedFields As New DataTable
        Dim newrow As DataRow = dtDividedFields.NewRow
        For Each c As DataColumn In dsToDivide.Tables(TableName).Columns
            ' A DataColumn's Caption defaults to its ColumnName, so only columns given another
            ' caption are divided. That caption is a type letter plus a width, such as "d6".
            If c.Caption = c.ColumnName Then
                dtDividedFields.Columns.Add(c.ColumnName, c.DataType)
                newrow.Item(c.ColumnName) = row.Item(c.ColumnName)
            Else
                AddDivided(c, dtDividedFields, row, newrow)
            End If
        Next
        dtDividedFields.Rows.Add(newrow)
        Return dtDividedFields
    End Function

    Private Sub AddDivided(ByVal Col As DataColumn, ByRef newtable As DataTable, ByVal row As DataRow, ByRef newrow As DataRow)
        Dim type As String = Col.Caption.Substring(0, 1)
        Dim times As Integer = CInt(Col.Caption.Substring(1))

        'Type can be i (Integer), d (double) or s (string).
        Dim addDecimals As Boolean
        Dim total As Integer = 0
        Dim value As String = ""
        total = 0
        value = row.Item(Col.ColumnName).ToString
        Select Case type
            Case "i"
                addDecimals = False
            Case "d"
                addDecimals = True
            Case "s"
                value = value.PadRight(times)
        End Select
        ' Numbers are written in invariant culture, cut at the decimal point and right-aligned.
        ' With width 6, type d turns 12.5 into "  1250" and type i turns it into "    12".
        If Not type = "s" Then
            value = Convert.ToString(row.Item(Col.ColumnName), CultureInfo.InvariantCulture)
            Dim dec As Integer = value.IndexOf(".")
            If dec > 0 Then
                Dim valueparts() As String = Split(value, ".")
                value = valueparts(0)
                If addDecimals Then
                    If valueparts(1).Length > 2 Then valueparts(1) = valueparts(1).Substring(0, 2)
                    value = value & valueparts(1).PadRight(2, "0")
                End If
            Else
                If addDecimals Then value = value & "00"
            End If
            value = value.PadLeft(times)
        End If
        ' A value longer than the width keeps only its first times characters. A failing column
        ' add or assignment is skipped silently.
        For i As Integer = 1 To times
            Try
                newtable.Columns.Add(Col.ColumnName & "_" & i)
                newrow.Item(Col.ColumnName & "_" & i) = value.Substring(i - 1, 1)
            Catch : End Try
        Next
    End Sub

End Class
