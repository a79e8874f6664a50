' Wraps one OLE DB database file: the constructor builds a connection string from the file path
' and the credential fields, then creates an unopened connection. OpenConnection opens it and
' builds the GetData helper over it, while CloseConnection closes, disposes and replaces it with a
' fresh unopened connection on the same string, so the two can alternate. Errors in either are
' caught and stored for ReturnedExeption rather than thrown. EntityID and MainControl are plain
' holders for callers.
Imports System.Data.OleDb


Public Class PayrollTaxReturn

    ''' <summary>
    ''' Field initializers run before the constructor body, so the connection string is built from
    ''' these values; changing them after construction does not affect the existing connection.
    ''' </summary>
    Public DatabasePassword As String = "YOUR_DATABASE_PASSWORD"
    Public SystemFileName As String = My.Application.Info.DirectoryPath & "\System.mdw"
    Public SystemUserName As String = "app_user"
    Public SystemPassword As String = "YOUR_SYSTEM_PASSWORD"

    Private theConnectionString As String
    Private theFilePath As String
    Private theFileConnection As System.Data.OleDb.OleDbConnection
    Private theGetData As VALRENO.Utilities.OledbDatabases
    Private theEntityID As Integer
    Private _EntityID As Integer

    Private theMainControl As UserControl
    Private _MainControl As UserControl

    Private LastExeption As Exception

    Sub New(ByVal FilePath As String, Optional ByVal ShareMode As VALRENO.Utilities.MdbManagement.dbShareModes = VALRENO.Utilities.MdbManagement.dbShareModes.NotShare)
        theFilePath = FilePath
        Dim mdbmanager As New VALRENO.Utilities.MdbManagement
        ' ShareMode defaults to NotShare when omitted and is passed straight into the connection
        ' string.
        theConnectionString = mdbmanager.CreateConnectionString(FilePath, DatabasePassword, SystemFileName, SystemUserName, SystemPassword, ShareMode)
        theFileConnection = New System.Data.OleDb.OleDbConnection(theConnectionString)
    End Sub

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

    Public Property FileConnection() As System.Data.OleDb.OleDbConnection
        Get
            Return theFileConnection
        End Get
        Set(ByVal value As System.Data.OleDb.OleDbConnection)
            theFileConnection = value
        End Set
    End Property

    Public Function OpenConnection() As Boolean
        Try
            ' Only a Closed connection is opened, so calling this on an open connection returns
            ' True without rebuilding GetData.
            If Me.FileConnection.State = ConnectionState.Closed Then
                Me.FileConnection.Open()
                theGetData = New VALRENO.Utilities.OledbDatabases(Me.FileConnection)
            End If
        Catch exp As Exception
            LastExeption = exp
            Return False
        End Try
        Return True
    End Function

    Public Function CloseConnection() As Boolean
        Try
            If Me.FileConnection.State = ConnectionState.Open Then
                Me.FileConnection.Close()
            End If
            Me.FileConnection.Dispose()
            ' A disposed connection cannot be reopened, so a new one is built from the saved
            ' string to let OpenConnection run again.
            theFileConnection = New System.Data.OleDb.OleDbConnection(theConnectionString)
        Catch exp As Exception
            LastExeption = exp
            Return False
        End Try
        Return True
    End Function

    Public ReadOnly Property [GetData]() As VALRENO.Utilities.OledbDatabases
        Get
            Return theGetData
        End Get
    End Property

    Public Property EntityID() As Integer
        Get
            Return _EntityID
        End Get
        Set(ByVal value As Integer)
            _EntityID = value
        End Set
    End Property

    Public Function IsDemoFile() As Boolean
        ' GetData stays Nothing until OpenConnection has succeeded, so this needs an open
        ' connection; the looked-up value is converted implicitly to Boolean.
        Return GetData.LookUpValue("IsDemoFile", "tblFileType", Nothing)
    End Function

    Public Property MainControl() As UserControl
        Get
            Return _MainControl
        End Get
        Set(ByVal value As UserControl)
            _MainControl = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the most recent failure; a later successful call does not clear it.
    ''' </summary>
    Public ReadOnly Property ReturnedExeption() As Exception
        Get
            Return LastExeption
        End Get
    End Property

End Class
