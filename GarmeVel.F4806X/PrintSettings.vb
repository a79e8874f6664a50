''' <summary>
''' Public class that declares no members; nothing in it is used here.
''' </summary>
Public Class PrintSettings

End Class
