#Region " Overview "
' This Class defines an Object to handle the management of Microsoft Access Databases
' (*.MDB Files) It includes functions that will create Connection Strings based on User
' Parameters, and provides functions such as Creating Databases, Compacting,
' Encrypting/Removing Passwords and Removing User Level Accessability.
#End Region
#Region " History "
' 04/10/2008 - Defined the initial Object; including the 5 functions used at the time:
'              CreateConnectionString, GetConnectionStringValue, CreateMDBFile, RemoveUserLevelAccess and CompactDatabase.
#End Region

Public Class MdbManagement

#Region " Private/Public Enumerations "

    ''' <summary>
    ''' Selects which part of a connection string GetConnectionStringValue returns; DataSource reads
    ''' the builder's DataSource property, and each other member reads one named key.
    ''' </summary>
    Public Enum dbConnectionValues
        DataSource = 0
        DataPassword = 1
        SystemFile = 2
        SystemUser = 3
        SystemPassword = 4
    End Enum

    ''' <summary>
    ''' NotShare makes CreateConnectionString append a Mode setting that denies other openers both
    ''' reading and writing; Share adds no mode at all.
    ''' </summary>
    Public Enum dbShareModes
        Share = 0
        NotShare = 1
    End Enum

#End Region

    ''' <summary>
    ''' Holds the error from the last CreateMDBFile or RemoveUserLevelAccess call; both clear it on
    ''' entry, so it is Nothing after a success.
    ''' </summary>
    Private _ex As Exception
    Public ReadOnly Property returnedException As Exception
        Get
            Return _ex
        End Get
    End Property

#Region " Public Functions "

    ''' <summary>
    ''' Builds a Jet 4.0 OLE DB string, adding each optional value only when it is not Nothing, so
    ''' an empty string still adds its key with an empty value. Example: a path and dbPassword "x"
    ''' give Provider, Data Source and Jet OLEDB:Database Password entries.
    ''' </summary>
    Public Function CreateConnectionString(ByVal mdbFilePath As String, Optional ByVal dbPassword As String = Nothing, Optional ByVal sysDatabaseFile As String = Nothing, Optional ByVal sysUserID As String = Nothing, Optional ByVal sysPassword As String = Nothing, Optional ByVal shareMode As dbShareModes = dbShareModes.Share) As String
        Const providerValue As String = "Microsoft.Jet.OLEDB.4.0"
        Dim strCode As New OleDb.OleDbConnectionStringBuilder
        strCode.DataSource = mdbFilePath
        strCode.Provider = providerValue
        If Not (dbPassword Is Nothing) Then strCode.Add("Jet OLEDB:Database Password", dbPassword)
        If Not (sysDatabaseFile Is Nothing) Then strCode.Add("Jet OLEDB:System database", sysDatabaseFile)
        If Not (sysUserID Is Nothing) Then strCode.Add("User ID", sysUserID)
        If Not (sysPassword Is Nothing) Then strCode.Add("Password", sysPassword)
        ' The mode is appended as raw text after the builder's output, so it never goes through
        ' the builder's quoting.
        If shareMode = dbShareModes.NotShare Then Return strCode.ConnectionString & ";Mode=Share Deny Read|Share Deny Write" Else Return strCode.ConnectionString
    End Function

    ''' <summary>
    ''' The string is parsed by the OLE DB builder, so a malformed ConnectionString throws from its
    ''' constructor instead of returning a value.
    ''' </summary>
    Public Function GetConnectionStringValue(ByVal ConnectionString As String, ByVal valueType As dbConnectionValues) As String
        Dim strCode As New OleDb.OleDbConnectionStringBuilder(ConnectionString)
        Dim strReturn As String = ""
        Select Case valueType
            Case dbConnectionValues.DataPassword : strCode.TryGetValue("Jet OLEDB:Database Password", strReturn)
            Case dbConnectionValues.DataSource : strReturn = strCode.DataSource
            Case dbConnectionValues.SystemFile : strCode.TryGetValue("Jet OLEDB:System database", strReturn)
            Case dbConnectionValues.SystemPassword : strCode.TryGetValue("Password", strReturn)
            Case dbConnectionValues.SystemUser : strCode.TryGetValue("User ID", strReturn)
        End Select
        Return strReturn
    End Function

    ''' <summary>
    ''' Creates the database file through ADOX; only a SystemException is caught and kept in _ex, so
    ''' other exceptions reach the caller.
    ''' </summary>
    Public Function CreateMDBFile(ByVal ConnectionString As String) As Boolean
        Dim cat As New ADOX.Catalog
        Dim cnnC As New ADODB.Connection
        _ex = Nothing
        Try
            cnnC = cat.Create(ConnectionString)
        Catch ex As System.SystemException
            _ex = ex
            Return False
        End Try
        ' The connection that Create returns is closed so the new file is not left open.
        cnnC.Close()
        cnnC = Nothing
        cat = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Needs a User ID in ConnectionString; without one it returns False with _ex left Nothing. It
    ''' revokes full rights on every table and view not starting with "MSys" from each other user,
    ''' then from every group on all tables and views.
    ''' </summary>
    Public Function RemoveUserLevelAccess(ByVal ConnectionString As String) As Boolean
        Dim cat As ADOX.Catalog
        Dim cnnC As ADODB.Connection
        _ex = Nothing
        Dim strCode As New OleDb.OleDbConnectionStringBuilder(ConnectionString)
        If Not strCode.ContainsKey("User ID") Then Return False
        Dim strUser As String = strCode.Item("User ID").ToString
        cnnC = New ADODB.Connection
        cat = New ADOX.Catalog

        Try
            cnnC.ConnectionString = ConnectionString
            cnnC.Open()
            cat.ActiveConnection = cnnC
            Dim objTable As ADOX.Table
            Dim objUser As ADOX.User
            Dim objView As ADOX.View
            For Each objUser In cat.Users
                ' The connecting user is skipped so it keeps its own rights while the others lose
                ' theirs.
                If Not objUser.Name = strUser Then
                    For Each objTable In cat.Tables
                        If Not objTable.Name.StartsWith("MSys", StringComparison.Ordinal) Then
                            objUser.SetPermissions(objTable.Name, ADOX.ObjectTypeEnum.adPermObjTable, ADOX.ActionEnum.adAccessRevoke, ADOX.RightsEnum.adRightFull)
                        End If
                    Next
                    For Each objView In cat.Views
                        If Not objView.Name.StartsWith("MSys", StringComparison.Ordinal) Then
                            objUser.SetPermissions(objView.Name, ADOX.ObjectTypeEnum.adPermObjView, ADOX.ActionEnum.adAccessRevoke, ADOX.RightsEnum.adRightFull)
                        End If
                    Next
                End If
            Next
            Dim objGroup As ADOX.Group
            ' Unlike the user loop, the group loops have no "MSys" filter.
            For Each objGroup In cat.Groups
                For Each objTable In cat.Tables
                    objGroup.SetPermissions(objTable.Name, ADOX.ObjectTypeEnum.adPermObjTable, ADOX.ActionEnum.adAccessRevoke, ADOX.RightsEnum.adRightFull)
                Next
                For Each objView In cat.Views
                    objGroup.SetPermissions(objView.Name, ADOX.ObjectTypeEnum.adPermObjView, ADOX.ActionEnum.adAccessRevoke, ADOX.RightsEnum.adRightFull)
                Next
            Next
            cnnC.Close()
            Return True
        Catch ex As Exception
            _ex = ex
            ' ActiveConnection is set only after Open succeeds, so the close is tried only when a
            ' connection was actually opened.
            If cat.ActiveConnection IsNot Nothing Then cnnC.Close()
            Return False
        End Try

    End Function

    Public Function CompactDatabase(ByVal ConnectionString As String) As Boolean

    End Function

#End Region

End Class
