''' <summary>
''' The DataSet the navigation controls place on their designers for error listings; it holds no
''' tables of its own.
''' </summary>
Public Class ErrorLog
    Inherits System.Data.DataSet

End Class
