' Stand-in for the ADOX (ADO Extensions for DDL and Security) and ADODB COM libraries, which can't be
' had here: MdbManagement's catalog calls over the SQLite files that the OleDb stand-in opens.
' Catalog.Create makes a blank database file; the catalog lists its tables and views; SQLite has no
' users, groups or permissions, so those collections are empty.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Class Connection
        Friend Sqlite As SqliteConnection
        Public Property ConnectionString As String = ""

        Friend Shared Function FilePath(connectionString As String) As String
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = connectionString
            Dim v As Object = Nothing
            If Not b.TryGetValue("Data Source", v) Then Return ""
            Dim p As String = v.ToString().Trim().Replace("\"c, "/"c)
            ' Unlike ADODB, which hands the whole connection string to its provider, only Data
            ' Source is used here. Backslashes become slashes and a drive letter is dropped, so
            ' C:\Data\a.mdb opens /Data/a.mdb.
            If p.Length >= 2 AndAlso p(1) = ":"c AndAlso Char.IsLetter(p(0)) Then p = p.Substring(2)
            Return p
        End Function

        Public Sub Open()
            Sqlite = New SqliteConnection("Data Source=" & FilePath(ConnectionString) & ";Version=3;FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close() : Sqlite = Nothing
        End Sub
    End Class

End Namespace

Namespace ADOX

    Public Enum ObjectTypeEnum
        adPermObjProviderSpecific = -1
        adPermObjTable = 1
        adPermObjColumn = 2
        adPermObjDatabase = 3
        adPermObjProcedure = 4
        adPermObjView = 5
    End Enum

    Public Enum ActionEnum
        adAccessGrant = 1
        adAccessSet = 2
        adAccessDeny = 3
        adAccessRevoke = 4
    End Enum

    Public Enum RightsEnum
        adRightNone = 0
        adRightFull = 268435456
    End Enum

    Public Class Table
        Public Property Name As String
    End Class

    Public Class View
        Public Property Name As String
    End Class

    Public Class User
        Public Property Name As String
        ''' <summary>
        ''' This body is empty, and the Group method is the same, so no permission is ever applied.
        ''' ADOX applies the permission to that account in the catalog.
        ''' </summary>
        Public Sub SetPermissions(name As String, objectType As ObjectTypeEnum, action As ActionEnum, rights As RightsEnum)
        End Sub
    End Class

    Public Class Group
        Public Property Name As String
        Public Sub SetPermissions(name As String, objectType As ObjectTypeEnum, action As ActionEnum, rights As RightsEnum)
        End Sub
    End Class

    Public Class Catalog
        Public Property ActiveConnection As ADODB.Connection

        ''' <summary>Creates a blank database file at the connection string's Data Source and returns it open.</summary>
        Public Function Create(connectString As String) As ADODB.Connection
            Dim path = ADODB.Connection.FilePath(connectString)
            If IO.File.Exists(path) Then Throw New Runtime.InteropServices.COMException("Database already exists.")
            SqliteConnection.CreateFile(path)
            Dim c As New ADODB.Connection With {.ConnectionString = connectString}
            c.Open()
            ActiveConnection = c
            Return c
        End Function

        Private Function Names(type As String) As List(Of String)
            Dim list As New List(Of String)
            Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = '" & type & "' ORDER BY name", ActiveConnection.Sqlite)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        list.Add(r.GetString(0))
                    End While
                End Using
            End Using
            Return list
        End Function

        Public ReadOnly Property Tables As List(Of Table)
            Get
                Return Names("table").ConvertAll(Function(n) New Table With {.Name = n})
            End Get
        End Property

        Public ReadOnly Property Views As List(Of View)
            Get
                Return Names("view").ConvertAll(Function(n) New View With {.Name = n})
            End Get
        End Property

        Public ReadOnly Property Users As New List(Of User)
        Public ReadOnly Property Groups As New List(Of Group)
    End Class

End Namespace
