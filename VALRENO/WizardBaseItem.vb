''' <summary>
''' Holds one wizard entry: its display text, an optional name and an arbitrary tag object, all kept
''' in plain settable fields with no checks.
''' </summary>
Public Class WizardBaseItem

#Region "Variables"
    Private theText As String
    Private theName As String
    Private theTag As Object
#End Region

#Region "Properties"
    Public Property Text() As String
        Get
            Return theText
        End Get
        Set(ByVal value As String)
            theText = value
        End Set
    End Property
    Public Property Name() As String
        Get
            Return theName
        End Get
        Set(ByVal value As String)
            theName = value
        End Set
    End Property
    Public Property Tag() As Object
        Get
            Return theTag
        End Get
        Set(ByVal value As Object)
            theTag = value
        End Set
    End Property
#End Region

#Region "Constructor"
    ''' <summary>
    ''' Name defaults to an empty string rather than Nothing, and Tag is left as Nothing.
    ''' </summary>
    Public Sub New(ByVal Text As String)
        theText = Text
        theName = ""
        theTag = Nothing
    End Sub

    ''' <summary>
    ''' Name is stored as given, so passing Nothing here leaves Name as Nothing, unlike the
    ''' one-argument constructor.
    ''' </summary>
    Public Sub New(ByVal Text As String, ByVal Name As String)
        theText = Text
        theName = Name
        theTag = Nothing
    End Sub
    Public Sub New(ByVal Text As String, ByVal Name As String, ByVal Tag As Object)
        theText = Text
        theName = Name
        theTag = Tag
    End Sub
#End Region
End Class
