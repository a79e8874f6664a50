''' <summary>
''' Groups a heading entry with its list of sub-entries for one wizard section. Each constructor
''' passes its arguments to the matching WizardBaseItem constructor and starts with an empty
''' sub-entry list.
''' </summary>
Public Class WizardItem

#Region "Variables"
    Private theMainItem As WizardBaseItem
    Private theItems As List(Of WizardBaseItem)
#End Region

#Region "Properties"
    Public Property MainItem() As WizardBaseItem
        Get
            Return theMainItem
        End Get
        Set(ByVal value As WizardBaseItem)
            theMainItem = value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the live list, so callers add sub-entries by calling Add on it. The
    ''' setter replaces the whole list and accepts Nothing.
    ''' </summary>
    Public Property WizardItems() As List(Of WizardBaseItem)
        Get
            Return theItems
        End Get
        Set(ByVal value As List(Of WizardBaseItem))
            theItems = value
        End Set
    End Property
#End Region

#Region "Constructor"
    Public Sub New(ByVal Text As String)
        theMainItem = New WizardBaseItem(Text)
        theItems = New List(Of WizardBaseItem)
    End Sub

    Public Sub New(ByVal Text As String, ByVal Name As String)
        theMainItem = New WizardBaseItem(Text, Name)
        theItems = New List(Of WizardBaseItem)
    End Sub
    Public Sub New(ByVal Text As String, ByVal Name As String, ByVal Tag As Object)
        theMainItem = New WizardBaseItem(Text, Name, Tag)
        theItems = New List(Of WizardBaseItem)
    End Sub
#End Region
End Class
