Namespace NavigationBar
''' <summary>
''' The buttons of a NavigateBar, keyed by NavigateBarButton.Key. Adding a button whose key is
''' already there replaces that button.
''' </summary>
Public Class NavigateBarButtonCollection
    Inherits System.Collections.ObjectModel.Collection(Of NavigateBarButton)

    Public Event OnNavigateBarButtonAddeded(ByVal e As NavigateBarButtonEventArgs)
    Public Event OnNavigateBarButtonReplaced(ByVal e As NavigateBarButtonEventArgs)

    ''' <summary>
    ''' Walks the buttons in order and returns the first whose Key equals the argument, or Nothing
    ''' when no button has it.
    ''' </summary>
    Default Public Overloads ReadOnly Property Item(ByVal key As String) As NavigateBarButton
        Get
            For Each b As NavigateBarButton In Me
                If b.Key = key Then Return b
            Next
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Add and Insert both come here. A button whose key is already present replaces the old one at
    ''' the old one's position, so the given index is ignored. That path raises the replaced event
    ''' instead of the added one.
    ''' </summary>
    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As NavigateBarButton)
        For i As Integer = 0 To Count - 1
            If Me.Items(i).Key = item.Key Then
                SetItem(i, item)
                Exit Sub
            End If
        Next
        MyBase.InsertItem(index, item)
        RaiseEvent OnNavigateBarButtonAddeded(New NavigateBarButtonEventArgs(item))
    End Sub

    ''' <summary>
    ''' Reached both by setting an index directly and by adding a duplicate key, so
    ''' OnNavigateBarButtonReplaced covers both.
    ''' </summary>
    Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As NavigateBarButton)
        MyBase.SetItem(index, item)
        RaiseEvent OnNavigateBarButtonReplaced(New NavigateBarButtonEventArgs(item))
    End Sub

End Class
End Namespace
