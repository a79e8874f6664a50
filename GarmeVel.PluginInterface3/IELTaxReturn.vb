''' <summary>
''' Wraps an OleDb connection to a data file together with the form type chosen for it, and is
''' handed to plugins as the tax return they work on. The file path is taken from the connection's
''' DataSource when the object is built. OpenConnection and CloseConnection return False instead of
''' throwing, and keep the caught exception for ReturnedExeption, so callers should check the result
''' and read that property on failure.
''' </summary>
Public Class IELTaxReturn
    Private theSelectedFormType As String
    Private theConnectionString As String
    Private theFilePath As String
    Private theFileConnection As OleDb.OleDbConnection
    Private LastExeption As Exception

    Enum SelectedFormTypeEnum
        W2 = 0
        F4806A
        F4806B
        F4806C
        F4806D
        F4807C
        F4807D
        F4806Ac
        F4806Bc
        F4806Cc
        F4806Dc
        F4807Cc
        F4807Dc
        F499R3
    End Enum

    Public Sub New(ByVal FileConnection As OleDb.OleDbConnection, ByVal SelFormType As SelectedFormTypeEnum)
        theFileConnection = FileConnection
        ' The path is read once here, so assigning a different FileConnection later leaves
        ' FilePath unchanged.
        theFilePath = theFileConnection.DataSource
        theSelectedFormType = SelFormType
    End Sub
    Public Property SelectedFormType() As SelectedFormTypeEnum
        Get
            ' The form type is stored as a String and converted back to the enum on each read.
            Return CType(theSelectedFormType, SelectedFormTypeEnum)
        End Get
        Set(ByVal Value As SelectedFormTypeEnum)
            theSelectedFormType = Value
        End Set
    End Property

    Public ReadOnly Property ConnectionString() As String
        Get
            Return theConnectionString
        End Get
    End Property
    Public ReadOnly Property FilePath() As String
        Get
            Return theFilePath
        End Get
    End Property

    Public ReadOnly Property EntityID() As Integer
        Get
            Return 1
        End Get
    End Property
    Public Property FileConnection() As OleDb.OleDbConnection
        Get
            Return theFileConnection
        End Get
        Set(ByVal Value As OleDb.OleDbConnection)
            theFileConnection = Value
        End Set
    End Property
    Public Function OpenConnection() As Boolean
        Try
            ' Only a Closed connection is opened. One that is already open or still connecting is
            ' left as it is, and the call still returns True.
            If FileConnection.State = ConnectionState.Closed Then FileConnection.Open()
        Catch ex As Exception
            LastExeption = ex
            Return False
        End Try
        Return True
    End Function

    Public Function CloseConnection() As Boolean
        Try
            If FileConnection.State = ConnectionState.Open Then FileConnection.Close()
            ' The connection is disposed even when it was already closed, so a new connection must
            ' be assigned through FileConnection before opening again.
            FileConnection.Dispose()
        Catch ex As Exception
            LastExeption = ex
            Return False
        End Try
        Return True
    End Function

    Public ReadOnly Property ReturnedExeption() As Exception
        Get
            Return LastExeption
        End Get
    End Property

End Class
