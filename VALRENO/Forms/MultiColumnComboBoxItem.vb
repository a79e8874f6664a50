' Wraps up to four column strings in a list view item that shows the first column as its text. It
' sorts by that first column.
Imports System
Imports System.Windows.Forms

Namespace Forms
Public Class MultiColumnComboBoxItem
    Inherits ListViewItem
    Implements IComparable

    Public Col1 As String
    Public Col2 As String
    Public Col3 As String
    Public Col4 As String

    Sub New(ByVal C1 As String, Optional ByVal C2 As String = "", Optional ByVal C3 As String = "", Optional ByVal C4 As String = "")
        Col1 = C1
        Col2 = C2
        Col3 = C3
        Col4 = C4
        Text = C1
    End Sub

    Private Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        If obj Is Nothing Then Return 1

        Dim otherItem As MultiColumnComboBoxItem = obj
        ' StrComp with CompareMethod.Text ignores case, so "abc" and "ABC" compare as 0, and only
        ' Col1 decides the order.
        Return StrComp(Col1, otherItem.Col1, CompareMethod.Text)
    End Function

End Class
End Namespace
