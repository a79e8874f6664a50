Imports System.Data.OleDb

Public Module modDatabase
    ''' <summary>
    ''' Runs one SQL statement on the connection in a transaction; False when it fails.
    ''' </summary>
    Public Function ExecuteSQLStatement(ByVal SQL As String, ByVal Connection As OleDbConnection) As Boolean
        Return New OledbDatabases(Connection).ExecuteSQLStatement(SQL)
    End Function
End Module
