Imports System.Data.Oledb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO
Imports VALRENO.Utilities
Imports GarmeVel.Host
Imports System.Security.Principal


''' <summary>
''' Holds the program's shared state in public fields, along with the helpers that use it. Every
''' database helper goes through the single connection Conn, opening it before its query and closing
''' it right after. The language helpers depend on AppInfo as loaded by GetDLLInfo.
''' </summary>
Module modUtilities

#Region "Program Properties"
    Public CalendarDay As String
    Public BuildNumber As String = "100"
    ''' <summary>
    ''' Set by Main before the message loop starts. cHourglass sets its cursor and OpenConnection
    ''' closes it after a failed open, so both need it assigned.
    ''' </summary>
    Public frmMain As Main
    ''' <summary>
    ''' Replaced only through InitializeConnection. OpenConnection, CloseConnection and the query
    ''' helpers dereference it, so InitializeConnection must run before any of them.
    ''' </summary>
    Public Conn As OleDbConnection
    ''' <summary>
    ''' Kept between calls: PopulateDataset leaves its adapter here, and UpdateDataset builds
    ''' insert, update and delete commands from its SelectCommand. An update must therefore follow
    ''' the PopulateDataset call that loaded that table, with no other PopulateDataset call in
    ''' between.
    ''' </summary>
    Public DA As OleDbDataAdapter
    ''' <summary>
    ''' A separate adapter for PopulateDatasetRpt, so loading report data does not replace DA and
    ''' break a pending UpdateDataset.
    ''' </summary>
    Public DARpt As OleDbDataAdapter
    ''' <summary>
    ''' The settings file, always in the DefaultDataPath folder. GetDLLInfo reads it line by line,
    ''' and WriteDLLInfo and CreateDefaultDLL write it.
    ''' </summary>
    Public DLLName As String = "UserInfo.dll"
    ''' <summary>
    ''' Code elsewhere takes its last two characters as the short year, through Substring(2, 2) or
    ''' Right(PayYear, 2), so it must stay a four-character year.
    ''' </summary>
    Public PayYear As String = "2011"
    ''' <summary>
    ''' Evaluated once when the module is initialised, after PayYear, giving one folder per pay year
    ''' under the local application data folder. Assigning PayYear later does not change this path.
    ''' </summary>
    Public DefaultDataPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DH", "INFORMATIVAS", "Data", PayYear)
    Public ReadOnly Property FileExtension As String
        Get
            ' Read from the application settings on every access rather than cached.
            Return My.Settings.FileExtensionIEL
        End Get
    End Property
    Public TablesExtension As String = ".xml"
    Public MaxRecords As Integer = 249
    ''' <summary>
    ''' The login form sets it True once the remote check accepts the employer. It sets it False
    ''' when the employer is rejected or the service is unavailable.
    ''' </summary>
    Public UserAuth As Boolean = False
    Public FilePathW2Report As String
    ''' <summary>
    ''' A structure held in a module field, so statements such as AppInfo.Language = ... change the
    ''' shared copy directly. Copying it into a local variable gives an independent copy. Every
    ''' member is Nothing until GetDLLInfo runs.
    ''' </summary>
    Public AppInfo As UserInfoDLL
    Public PS As PluginServices
    ''' <summary>
    ''' GetTextLanguage, LanguageID and OpenManual compare AppInfo.Language against these two codes.
    ''' GetDLLInfo forces the stored language to one of them.
    ''' </summary>
    Public EngLang As String = "en"
    Public SpaLang As String = "es"
    ''' <summary>
    ''' ReadI03Keys builds its EncryptString from this value to decrypt the form-type line of a key
    ''' file.
    ''' </summary>
    Public VALRENOKey As String = "<ENCRYPTION_KEY>"
    Public RootName As String = "dataroot"
    Public MyErrorHandler As ErrorHandler
    ''' <summary>
    ''' GetConnectionString inserts the workgroup file name, the user and both passwords into the
    ''' connection string as they stand. The workgroup file is looked up in the program folder.
    ''' </summary>
    Public SystemName As String = "IELSystem.mdw"
    Public SystemUser As String = "IEL_User"
    Public SystemPwd As String = "<SYSTEM_PASSWORD>"
    Public DatabasePwd As String = "<DATABASE_PASSWORD>"
    ''' <summary>
    ''' GetWSKey encrypts this value with a key made from the employer number, the PIN and the short
    ''' year.
    ''' </summary>
    Public WSKey As String = "<WS_KEY>"
    Public NumberPages As Short = 1
    Public OpenFromExternal As Boolean = False

    ''' <summary>
    ''' The login form resets this to Nothing whenever the employer is not accepted.
    ''' </summary>
    Public NewCompanyDS As DataSet
    Public AmendedDS As DataSet
    Public Spec4806Rec As DataSet
    Public SpecW2Rec As DataSet
    Public PrimaryKeyName As String
    ''' <summary>
    ''' When the 480 filing screen loads, it appends these two counts to its 480.6B and 480.6C check
    ''' boxes.
    ''' </summary>
    Public F4806BEFTotal As Integer
    Public F4806CEFTotal As Integer

    Structure UserControlNumbers
        Public ControlForm As String
        Public ControlPrefix As Char
        Public ControlFrom As String
        Public ControlTo As String
    End Structure

    ''' <summary>
    ''' DataPath, Language and LastOpen are the three lines of the settings file. GetDLLInfo and
    ''' WriteDLLInfo neither read nor write LastKey or FormType.
    ''' </summary>
    Structure UserInfoDLL
        Public DataPath As String
        Public Language As String
        Public LastOpen As String
        Public LastKey As String
        Public FormType As Integer
    End Structure

#End Region

    ''' <summary>
    ''' This function populates the dataset
    ''' </summary>
    ''' <param name="DS"></param>
    ''' <param name="sqlCmd"></param>
    ''' <returns>Dataset with data</returns>
    ''' <remarks></remarks>
    Public Function PopulateDataset(ByVal DS As DataSet, ByVal sqlCmd As String) As DataSet

        'Verify if DataAdaptre is instanciated
        If Not DA Is Nothing Then DA.Dispose()

        ' A fresh adapter is made on each call, with the previous one disposed first, so DA always
        ' holds the latest query for UpdateDataset.
        DA = New OleDbDataAdapter

        ' The command binds to the connection object Conn holds now. After InitializeConnection
        ' replaces Conn, this adapter still points at the old object.
        DA.SelectCommand = New OleDbCommand(sqlCmd, Conn)

        'OpenConnection
        OpenConnection()


        ' When DS is Nothing a new DataSet is created, so callers must use the returned reference
        ' rather than the one they passed.
        If DS Is Nothing Then DS = New DataSet

        'Verify in case user requests more than once the data, so that the tables and data remains consistent
        'Watch out with clearing the DS, as in the Party database editing the address will detele everything
        'from the Addresses tab
        If DS.Tables.Count = 0 Then
            ' An empty DataSet gets a new table, named Table, with the query's columns.
            DA.Fill(DS)
        Else
            ' Only the first table is refilled, and nothing is cleared. If that table has a
            ' primary key, rows with a matching key are refreshed and others are added. Without
            ' one, every call appends another copy of the rows.
            DA.Fill(DS.Tables(0))
        End If

        ' Closes Conn even when it was already open before the call, so a caller that held it open
        ' must reopen it afterwards.
        CloseConnection()
        Return DS

    End Function

    Public Function PopulateDatasetRpt(ByVal DS As DataSet, ByVal sqlCmd As String) As DataSet

        'Verify if DataAdaptre is instanciated
        If Not DARpt Is Nothing Then DARpt.Dispose()

        DARpt = New OleDbDataAdapter

        DARpt.SelectCommand = New OleDbCommand(sqlCmd, Conn)

        'OpenConnection
        OpenConnection()


        If DS Is Nothing Then DS = New DataSet

        'Verify in case user requests more than once the data, so that the tables and data remains consistent
        If DS.Tables.Count = 0 Then
            DARpt.Fill(DS)
        Else
            ' Unlike PopulateDataset, the report table is emptied first, so each call replaces its
            ' rows. Rows.Clear removes the rows outright, so they do not become pending deletions.
            DS.Tables(0).Rows.Clear()
            DARpt.Fill(DS.Tables(0))
        End If

        CloseConnection()
        Return DS

    End Function

    ''' <summary>
    ''' Updates the database
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="tblName"></param>
    ''' <remarks></remarks>
    Public Sub UpdateDataset(ByRef ds As DataSet, ByVal tblName As String)

        Try
            ' The builder derives its statements from DA.SelectCommand, so DA must still hold the
            ' query that filled tblName. That query must return a primary key or unique column, or
            ' generating the update and delete commands throws.
            Dim cb As New OleDbCommandBuilder(DA)

            OpenConnection()
            DA.UpdateCommand = cb.GetUpdateCommand
            DA.DeleteCommand = cb.GetDeleteCommand
            DA.InsertCommand = cb.GetInsertCommand

            ' Update sends insert, update and delete statements only for the rows of tblName whose
            ' state has changed.
            DA.Update(ds, tblName)
            ' AcceptChanges runs on the whole DataSet, so pending changes in its other tables are
            ' also marked unchanged and will not be sent by a later update.
            ds.AcceptChanges()
            CloseConnection()
        Catch ex As SystemException
            ' Database errors arrive as OleDbException, which derives from SystemException. They
            ' close the connection here before being rethrown to the caller.
            CloseConnection()
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Executes a Insert SQL Statement
    ''' </summary>
    ''' <param name="SQL"></param>
    ''' <returns>True or false if the insert it succeed</returns>
    ''' <remarks></remarks>
    Public Function ExecuteSQLStatement(ByVal SQL As String) As Boolean

        ' Create the Command object and set the properties.
        Dim command As New OleDbCommand()
        ' The statement runs inside its own transaction, which is committed on success and rolled
        ' back on any error.
        Dim transaction As OleDbTransaction

        ' Set the Connection to the new OleDbConnection.
        OpenConnection()

        ' Start a local transaction
        transaction = Conn.BeginTransaction()

        ' Must assign both transaction object and connection
        ' to Command object for a pending local transaction
        command.Connection = Conn
        ' Once Conn has an open local transaction, a command on it without that transaction is
        ' rejected, so both are assigned.
        command.Transaction = transaction

        Try
            command.CommandText = SQL
            ' The SQL text is run as given, with no parameters. Any single statement works here,
            ' not only inserts.
            command.ExecuteNonQuery()

            ' Attempt to commit the transaction.
            transaction.Commit()

            ' Assigning to the function name sets the result without leaving, so the cleanup below
            ' still runs on both paths.
            ExecuteSQLStatement = True

        Catch ex As Exception
            ' Errors are shown to the user here and reported as False; nothing is thrown to the
            ' caller.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Execution Error")

            ' Attempt to roll back the transaction.
            transaction.Rollback()

            ExecuteSQLStatement = False
        End Try

        command = Nothing
        transaction = Nothing

        CloseConnection()

        ' DoEvents lets pending window messages, such as repaints, run before control returns.
        Application.DoEvents()
    End Function

    ''' <summary>
    ''' Has the signature of the adapter's RowUpdated event. After each inserted row, it copies the
    ''' database-generated key into that row's PrimaryKeyName column, so PrimaryKeyName must name
    ''' the key column before Update is called.
    ''' </summary>
    Public Sub OnRowUpdate(ByVal sender As Object, ByVal args As OleDbRowUpdatedEventArgs)

        ' conditionally execute this code block on inserts only to
        ' retrieve and set the new primary key value if the column
        ' is an identity or auto-increment column.
        Dim cmdNewID As New OleDbCommand("SELECT @@IDENTITY", Conn)
        ' The scalar command is built for every statement but run only after inserts.
        If (args.StatementType = StatementType.Insert) Then
            ' @@IDENTITY gives the last identity value produced on this connection. It must
            ' therefore run on Conn, still open, right after this row's insert and before the next
            ' one.
            Dim newID As Long = cmdNewID.ExecuteScalar
            args.Row(PrimaryKeyName) = newID
        End If

    End Sub

    ''' <summary>
    ''' Open a child form
    ''' </summary>
    ''' <param name="frm"></param>
    ''' <remarks></remarks>
    Public Sub OpenForm(ByRef MDIParent As Form, ByVal frm As Form)
        ' Makes the form an MDI child of the given parent and shows it without waiting. The ByRef
        ' parent is only read.
        frm.MdiParent = MDIParent
        frm.Show()
    End Sub

    Public Sub OpenFormReport(ByVal frm As Form)
        ' Blocks until the dialog closes; the form is not disposed here.
        frm.ShowDialog()
    End Sub

    Public Function GetApplicationPath() As String
        Return Application.StartupPath
    End Function

    ''' <summary>
    ''' This function can be used when you want to display the text in English or Spanish, depending
    ''' on the language selected by the user. For example instead of writing MsgBox("Data were successfully saved) you would use 
    ''' MsgBox(GetTextLanguage("Data was succesfully saved", "Los Datos fueron guardados exitosamente")
    ''' </summary>
    ''' <param name="parEnglishText">English text</param>
    ''' <param name="parSpanishText">Spanish text</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        ' Any language other than the two codes yields an empty string, so text shown before
        ' GetDLLInfo has set AppInfo.Language comes out blank. IIf evaluates both branches before
        ' choosing, which is harmless here because both are plain strings.
        Return IIf(AppInfo.Language = EngLang, parEnglishText, IIf(AppInfo.Language = SpaLang, parSpanishText, ""))
    End Function

    ''' <summary>
    ''' This function verifies that the Social security number it's not
    ''' repetitive numbers such as 11111111, 22222222, 33333333, 33333333,
    ''' 44444444, 55555555, 66666666, 77777777, 88888888, 99999999,
    ''' 12345678, 23456789, 103456789, a payee cannot have 3 zeros in the
    ''' first digits.
    ''' </summary>
    ''' <param name="SSN"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ValidSocialSecurity(ByVal SSN As String) As Boolean

        ' A payee cannot have three zeros in the first digits
        If Left(SSN, 3) = "000" Then Return False


        ' Verify repetitive SS numbers
        Select Case SSN
            ' These are exact whole-string matches, and 000000000 is already caught by the prefix
            ' test above. The number's length and digits are not checked anywhere in this
            ' function.
            Case "000000000", "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "123456789"
                Return False
            Case Else
                'Continue
        End Select

        ' Verify consecutive SS Numbers
        If SSNConcecutiveNumbers(SSN) Then Return False

        ' Verify repetitive SS Numbers
        If SSNRepetitiveNumbers(SSN) Then Return False

        ' Reached only when no check matched. For example, 012345678 gets past the prefix and list
        ' tests but is stopped by SSNConcecutiveNumbers before this point.
        Return True

    End Function

    ''' <summary>
    ''' This function verifies if the SSN is any of the consecutive numbers
    ''' such as 012345678, 234567890, 345678901, 456789012, 567890123,
    ''' 678901234, 789012345, 890123456, 901234567
    ''' </summary>
    ''' <param name="SSN"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SSNConcecutiveNumbers(ByVal SSN As String) As Boolean

        ' Only these nine exact strings count. 123456789 is handled by the caller's list instead.
        Select Case SSN
            Case "012345678", "234567890", "345678901", "456789012", "567890123", "678901234", "789012345", "890123456", "901234567"
                Return True
            Case Else
                Return False
        End Select

    End Function

    ''' <summary>
    ''' This function verifies the repetitive numbers such as
    ''' 00000000..., 11111111..., 22222222..., 33333333...
    ''' </summary>
    ''' <param name="SSN">Social Security Number</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SSNRepetitiveNumbers(ByVal SSN As String) As Boolean
        ' Builds each candidate from eight copies of one digit followed by any ninth digit. It
        ' therefore matches 100 strings: 10 choices for the repeated digit times 10 for the last.
        Dim Value As Short
        Dim Temp As String

        For Value = 0 To 9
            Dim Ctr As Short

            For Ctr = 1 To 8
                ' Temp starts as Nothing, which concatenation treats as an empty string. After
                ' this loop it holds eight copies of Value, for example 55555555.
                Temp = Temp & Value.ToString
            Next

            For Ctr = 0 To 9
                Temp = Temp & Ctr.ToString

                If SSN = Temp Then Return True
                ' Left(Temp, 8) strips the ninth digit again, so 555555550 through 555555559 are
                ' tried in turn; 555555552 returns True.
                Temp = Left(Temp, 8)
            Next

            ' Reset so the next digit's eight copies start from empty.
            Temp = ""
        Next

        Return False
    End Function

    ''' <summary>
    ''' This function verifies if its a valid 10 digit phone number
    ''' plus verifies some numbers that are repetitve
    ''' </summary>
    ''' <param name="PhoneNo">String that contains the Phone Number to be verified</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ValidPhoneNo(ByVal PhoneNo As String) As Boolean

        ' Exact matches only; 1234567890 and 0123456789 are the two sequences rejected.
        Select Case PhoneNo
            Case "0000000000", "1111111111", "2222222222", "3333333333", "4444444444", "5555555555", "6666666666", "7777777777", "8888888888", "9999999999", "1234567890", "0123456789"
                Return False
        End Select


        ' Only the length is tested. Len of Nothing is 0, so Nothing fails, while longer strings
        ' and ones containing dashes or letters pass.
        If Len(PhoneNo) < 10 Then Return False


        Return True

    End Function

    ''' <summary>
    ''' This function looks for an specific value in a column of a 
    ''' specific table
    ''' </summary>
    ''' <param name="parValue">Value to be looked for</param>
    ''' <param name="ColumnName">Name of the Column to be looked for</param>
    ''' <param name="dt">Table it belongs to(usually use table no Dataset)</param>
    ''' <returns>True or false if it exists or not that value</returns>
    ''' <remarks></remarks>
    Public Function LookIfExists(ByVal parValue As Object, ByVal ColumnName As String, ByVal dt As DataTable) As Boolean
        Dim iPos As Long
        ' The view sees only the table's current rows, so deleted rows are not found.
        Dim dv As New DataView(dt)

        dv.Sort = ColumnName
        ' Find searches the sort key and returns the row's index in the view, or -1. parValue must
        ' be convertible to the column's type, and sorting on an unknown column name throws.
        iPos = dv.Find(parValue)

        Return IIf(iPos = -1, False, True)
    End Function

    Public Function OpenFileDialog(ByVal TitleBarDesc As String, ByVal DefaultExtension As String, ByVal OptionalFilters As String) As String
        ' Returns the picked file's full path, or an empty string when the user cancels; callers
        ' test for the empty string.
        Dim ofd As New System.Windows.Forms.OpenFileDialog
        With ofd
            .CheckFileExists = True
            .CheckPathExists = True
            .DefaultExt = DefaultExtension
            .DereferenceLinks = True
            .Filter = OptionalFilters
            .Multiselect = False
            ' RestoreDirectory puts the process's current directory back after the dialog closes.
            .RestoreDirectory = True
            .ShowHelp = True
            .ShowReadOnly = True
            .Title = TitleBarDesc
            .ValidateNames = True
            ' The dialog opens in the data folder read from the settings file.
            .InitialDirectory = AppInfo.DataPath
            If .ShowDialog = DialogResult.OK Then
                Return .FileName
            Else
                Return ""
            End If
        End With
    End Function

    Public Function SaveFileDialog(ByVal TitleBarDesc As String, ByVal DefaultExtension As String, ByVal OptionalFilters As String) As String
        Dim sfd As New System.Windows.Forms.SaveFileDialog

        With sfd
            .CheckPathExists = True
            .DefaultExt = DefaultExtension
            .Filter = OptionalFilters
            .ShowHelp = True
            .Title = TitleBarDesc
            .ValidateNames = True

            .InitialDirectory = AppInfo.DataPath
            ' AddExtension appends DefaultExtension when the user types a name without one.
            ' OverwritePrompt asks for confirmation before an existing file is chosen.
            .AddExtension = True
            .OverwritePrompt = True


            If .ShowDialog = DialogResult.OK Then
                Return .FileName
            Else
                Return ""
            End If
        End With
    End Function

    ''' <summary>
    ''' Returns the chosen folder, or an empty string on cancel. The 480 filing screen treats the
    ''' empty string as a cancelled run.
    ''' </summary>
    Public Function OpenFolderDialog() As String
        Dim FolderBrowserDialog As New FolderBrowserDialog
        With FolderBrowserDialog
            .RootFolder = Environment.SpecialFolder.MyComputer
            .ShowNewFolderButton = True
            If .ShowDialog = DialogResult.OK Then
                Return .SelectedPath
            Else
                Return ""
            End If
        End With
    End Function

    Public Function VerifyIfFileExist(ByVal FilePath As String) As Boolean
        Return File.Exists(FilePath)
    End Function

    Public Function VerifyIfDirectoryExist(ByVal DirPath As String) As Boolean
        Return Directory.Exists(DirPath)
    End Function

    Public Function GetFileName(ByVal FilePath As String) As String
        Return Path.GetFileNameWithoutExtension(FilePath)
    End Function

    Public Function GetFileNameWithExt(ByVal FilePath As String) As String
        Return Path.GetFileName(FilePath)
    End Function

    ''' <summary>
    ''' Returns the folder part; for example, C:\Data\a.txt gives C:\Data, and a bare file name
    ''' gives an empty string.
    ''' </summary>
    Public Function GetFilePath(ByVal FilePath As String) As String
        Return Path.GetDirectoryName(FilePath)
    End Function

    ''' <summary>
    ''' Gives exactly the same result as GetFilePath.
    ''' </summary>
    Public Function GetFilePathText(ByVal FilePath As String) As String
        Return Path.GetDirectoryName(FilePath)
    End Function

    ''' <summary>
    ''' If reports need to be viewed from another application change cursor
    ''' to wait cursor mainly in features that require much time from a user.
    ''' </summary>
    ''' <param name="Active"></param>
    ''' <remarks></remarks>
    Public Sub cHourglass(ByVal Active As Boolean)
        ' Acts on the main form only, so other open forms keep their own cursor.
        If Active Then
            frmMain.Cursor = Cursors.WaitCursor
        Else
            frmMain.Cursor = Cursors.Default
        End If
    End Sub

    ' Function to copy the selected payees into a new table
    Public Function DataArray(ByVal filterExp As String, ByVal sortExp As String, ByVal DSc As DataSet) As DataSet
        Dim DSa As New DataSet
        Dim dr() As DataRow
        Dim i As Integer
        ' Only the first table is searched. An empty filter takes all current rows, and the rows
        ' come back in sortExp order, which the new table keeps.
        dr = DSc.Tables(0).Select(filterExp, sortExp, DataViewRowState.CurrentRows)
        ' The new table comes from CreateTable and must have the three columns written below.
        Dim DTa As DataTable = CreateTable()

        For i = 0 To dr.Length - 1
            Dim newRow As DataRow
            newRow = DTa.NewRow


            ' ToString turns DBNull into an empty string, so a payee with no number or name gets
            ' an empty string rather than a null.
            newRow("PayeeSocialSecurity") = dr(i)("PayeeSocialSecurity").ToString
            newRow("PayeeName") = dr(i)("PayeeName").ToString
            ' F4806ID is copied as the value it holds, DBNull included.
            newRow("F4806ID") = dr(i)("F4806ID")

            DTa.Rows.Add(newRow)
        Next i
        DSa.Tables.Add(DTa)
        Return DSa
    End Function

    ''' <summary>
    ''' Writes a schema.ini that describes one fixed-width text file for the text driver, with one
    ''' layout per FormType. It declares no return type and never returns a value, so its result is
    ''' always Nothing.
    ''' </summary>
    Public Function CreateSchemaFile(ByVal ColHeader As Boolean, ByVal Path As String, ByVal FileName As String, ByVal DataSet As DataSet, ByVal FormType As String)
        Dim FileNum As Integer
        Dim ColCounter As Integer = 0
        Try
            FileNum = FreeFile()
            ' Output mode replaces any schema.ini already in Path, so the file describes only the
            ' text file named in this call.
            FileOpen(FileNum, Path + "\schema.ini", OpenMode.Output, OpenAccess.Write)
            ' The section header must match the text file's name for the driver to apply these
            ' settings to it.
            Print(FileNum, "[" & FileName & "]")
            ' Print writes no line break of its own, hence the separate vbCrLf after each setting.
            ' The last column line of every layout ends without one.
            Print(FileNum, vbCrLf)
            Print(FileNum, "ColNameHeader = " & IIf(ColHeader, "True", "False"))
            Print(FileNum, vbCrLf)
            Print(FileNum, "CharacterSet = ANSI")
            Print(FileNum, vbCrLf)
            Print(FileNum, "Format = FixedLength")
            Print(FileNum, vbCrLf)

            ' Any FormType other than W2, 4806B, 4806C, 4807C or 4806D falls through to the last
            ' layout.
            If FormType = "W2" Then
                ' The W-2 widths add up to 330 characters per record: 122 for the ten text
                ' columns, 10 for the date, and 18 currency columns of 11.
                Print(FileNum, "Col1=EmpName Char Width 15")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col2=EmpMiddle Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col3=EmpLastName Char Width 20")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col4=SocialSecurityNo Char Width 9")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col5=Address1 Char Width 22")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col6=Address2 Char Width 22")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col7=City Char Width 22")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col8=State Char Width 2")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col9=ZipCode Char Width 5")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col10=ZipCodeExt Char Width 4")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col11=PensionDate Integer Width 10")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col12=CostPensionAnnuity Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col13=Wages Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col14=Commissions Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col15=Allowances Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col16=Tips Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col17=ReimbursedExpenses Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col18=TaxWithheld Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col19=RetirementFund Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col20=ContCODAPlans Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col21=SalActNo324 Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col22=SocSecWages Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col23=SocSecTaxWithheld Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col24=MedWagesTips Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col25=MedTaxWithheld Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col26=SocSecTips Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col27=UncSocSecTaxTips Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col28=UncMedTaxTips Currency Width 11")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col29=HIREWagesTips Currency Width 11")

            ElseIf FormType = "4806B" Then
                ' These widths add up to 394 characters per record: 154 for the ten text columns
                ' and 20 currency columns of 12.
                Print(FileNum, "Col1=TypeOfWithholding Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, String.Format("Col2=PayeeSocialSecurity Char Width {0}", 9))
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col3=PayeeName Char Width 30")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col4=PayeeAddress1 Char Width 35")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col5=PayeeAddress2 Char Width 35")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col6=PayeeCity Char Width 13")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col7=PayeeState Char Width 2")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col8=PayeeZipCode Char Width 5")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col9=PayeeZipCodeExt Char Width 4")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col10=BankAccountNumber Char Width 20")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col11=F4806Paid01 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col12=F4806Paid02 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col13=F4806Paid03 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col14=F4806Paid04 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col15=F4806Paid05 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col16=F4806Paid06 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col17=F4806Paid07 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col18=F4806Paid08 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col19=F4806Paid09 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col20=F4806Paid10 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col21=F4806With01 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col22=F4806With02 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col23=F4806With03 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col24=F4806With04 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col25=F4806With05 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col26=F4806With06 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col27=F4806With07 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col28=F4806With08 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col29=F4806With09 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col30=F4806With10 Currency Width 12")

            ElseIf FormType = "4806C" Then
                Print(FileNum, "Col1=TypeOfWithholding Char Width 1")
                Print(FileNum, vbCrLf)
                ' The only difference from 4806B is that the payee number is 12 characters wide,
                ' making a 397-character record.
                Print(FileNum, String.Format("Col2=PayeeSocialSecurity Char Width {0}", 12))
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col3=PayeeName Char Width 30")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col4=PayeeAddress1 Char Width 35")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col5=PayeeAddress2 Char Width 35")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col6=PayeeCity Char Width 13")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col7=PayeeState Char Width 2")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col8=PayeeZipCode Char Width 5")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col9=PayeeZipCodeExt Char Width 4")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col10=BankAccountNumber Char Width 20")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col11=F4806Paid01 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col12=F4806Paid02 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col13=F4806Paid03 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col14=F4806Paid04 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col15=F4806Paid05 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col16=F4806Paid06 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col17=F4806Paid07 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col18=F4806Paid08 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col19=F4806Paid09 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col20=F4806Paid10 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col21=F4806With01 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col22=F4806With02 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col23=F4806With03 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col24=F4806With04 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col25=F4806With05 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col26=F4806With06 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col27=F4806With07 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col28=F4806With08 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col29=F4806With09 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col30=F4806With10 Currency Width 12")

            ElseIf FormType = "4807C" Then
                Print(FileNum, "Col1=TypeOfWithholding Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, String.Format("Col2=PayeeSocialSecurity Char Width {0}", 9))
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col3=PayeeName Char Width 30")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col4=PayeeAddress1 Char Width 35")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col5=PayeeAddress2 Char Width 35")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col6=PayeeCity Char Width 13")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col7=PayeeState Char Width 2")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col8=PayeeZipCode Char Width 5")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col9=PayeeZipCodeExt Char Width 4")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col10=BankAccountNumber Char Width 20")
                Print(FileNum, vbCrLf)
                ' Two one-character codes follow the bank account, and the amounts are 17 paid
                ' columns rather than paid and withheld pairs. The record is 154 + 2 + 17 × 12 + 1
                ' = 361 characters.
                Print(FileNum, "Col11=FormOfDistribution Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col12=TypeOfPlan Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col13=F4806Paid01 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col14=F4806Paid02 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col15=F4806Paid03 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col16=F4806Paid04 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col17=F4806Paid05 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col18=F4806Paid06 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col19=F4806Paid07 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col20=F4806Paid08 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col21=F4806Paid09 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col22=F4806Paid10 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col23=F4806Paid11 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col24=F4806Paid12 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col25=F4806Paid13 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col26=F4806Paid14A Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col27=F4806Paid14B Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col28=F4806Paid14C Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col29=F4806Paid14D Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col30=DistribCode Char Width 1")

            ElseIf FormType = "4806D" Then
                Print(FileNum, "Col1=TypeOfWithholding Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, String.Format("Col2=PayeeSocialSecurity Char Width {0}", 9))
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col3=PayeeName Char Width 30")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col4=PayeeAddress1 Char Width 35")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col5=PayeeAddress2 Char Width 35")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col6=PayeeCity Char Width 13")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col7=PayeeState Char Width 2")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col8=PayeeZipCode Char Width 5")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col9=PayeeZipCodeExt Char Width 4")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col10=BankAccountNumber Char Width 20")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col11=F4806Paid01 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col12=F4806Paid02 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col13=F4806Paid03 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col14=F4806Paid04 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col15=F4806Paid05 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col16=F4806Paid06 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col17=F4806Paid07 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col18=F4806Paid08 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col19=F4806Paid09 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col20=F4806Paid10 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col21=F4806With01 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col22=F4806With02 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col23=F4806With03 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col24=F4806With04 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col25=F4806With05 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col26=F4806With06 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col27=F4806With07 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col28=F4806With08 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col29=F4806With09 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col30=F4806With10 Currency Width 12")
                Print(FileNum, vbCrLf)
                ' The 4806B layout plus seven one-character flags, 401 characters in all.
                Print(FileNum, "Col31=F4806DLine8A Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col32=F4806DLine8B Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col33=F4806DLine8C Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col34=F4806DLine9A Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col35=F4806DLine9B Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col36=F4806DLine9C Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col37=F4806DLine9D Char Width 1")

            Else

                ' Nine paid and nine withheld columns, so a record is 154 + 18 × 12 = 370
                ' characters.
                Print(FileNum, "Col1=TypeOfWithholding Char Width 1")
                Print(FileNum, vbCrLf)
                Print(FileNum, String.Format("Col2=PayeeSocialSecurity Char Width {0}", 9))
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col3=PayeeName Char Width 30")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col4=PayeeAddress1 Char Width 35")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col5=PayeeAddress2 Char Width 35")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col6=PayeeCity Char Width 13")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col7=PayeeState Char Width 2")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col8=PayeeZipCode Char Width 5")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col9=PayeeZipCodeExt Char Width 4")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col10=BankAccountNumber Char Width 20")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col11=F4806Paid01 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col12=F4806Paid02 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col13=F4806Paid03 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col14=F4806Paid04 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col15=F4806Paid05 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col16=F4806Paid06 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col17=F4806Paid07 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col18=F4806Paid08 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col19=F4806Paid09 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col20=F4806With01 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col21=F4806With02 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col22=F4806With03 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col23=F4806With04 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col24=F4806With05 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col25=F4806With06 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col26=F4806With07 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col27=F4806With08 Currency Width 12")
                Print(FileNum, vbCrLf)
                Print(FileNum, "Col28=F4806With09 Currency Width 12")
            End If
            FileClose(FileNum)
        Catch
            ' The message reports the error that ended the write; it is shown, not rethrown.
            MsgBox("There's was error creating the schema.ini file. Error Description: " & Err.Description & " Error Number: " & Err.Number, MsgBoxStyle.Critical, "ERROR")
        End Try
    End Function

    Public Function IsNull(ByVal Value As Object, ByVal ReturnValue As Object)
        ' Passes straight through to the library function; the result is untyped.
        Return VALRENO.Utilities.Functions.IsNull(Value, ReturnValue)
    End Function

    ''' <summary>
    ''' Reads the first two lines of a key file through file number 1, the same number the settings
    ''' routines use, so none of them may have it open. The first line is returned exactly as read,
    ''' and only the second is decrypted with VALRENOKey. Results come back through the ByRef
    ''' arguments; the function itself returns nothing.
    ''' </summary>
    Public Function ReadI03Keys(ByVal FilePath As String, ByRef XMLKey As String, ByRef FormType As String)
        FileOpen(1, FilePath, OpenMode.Input, OpenAccess.Read)
        Try
            Dim eKey As New EncryptString(VALRENOKey)
            Dim eXMLKey As String = LineInput(1)
            Dim eFormType As String = LineInput(1)
            eFormType = eKey.DecryptData(eFormType)

            XMLKey = eXMLKey
            FormType = eFormType
        Finally
            ' Finally closes file 1 even if reading or decryption throws.
            FileClose(1)
        End Try
    End Function

    ''' <summary>
    ''' This funciton allows to filter and sort your datasets
    ''' </summary>
    ''' <param name="filterExp"></param>
    ''' <param name="sortExp"></param>
    ''' <param name="DSc"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FilteredDataSet(ByVal filterExp As String, ByVal sortExp As String, ByVal DSc As DataSet) As DataSet
        Dim DSa As New DataSet
        ' Clone copies the schema, including tables, relations and constraints, without any rows.
        DSa = DSc.Clone()
        Dim dr() As DataRow
        Dim i As Integer

        ' Only the first table is filtered; the other cloned tables stay empty.
        dr = DSc.Tables(0).Select(filterExp, sortExp, DataViewRowState.CurrentRows)

        For i = 0 To dr.Length - 1
            ' ImportRow keeps each row's state and original values, so added or modified rows can
            ' still be saved from the copy.
            DSa.Tables(0).ImportRow(dr(i))
        Next
        Return DSa
    End Function

    ''' <summary>
    ''' This function constructs the SQL Statement to be passed to 
    ''' populate the dataset
    ''' </summary>
    ''' <param name="TableName">Name of the existing table in the database</param>
    ''' <param name="WhereClause">WHERE claure of the SQL statement</param>
    ''' <param name="ColNames">Name of each colum prefaced with "tblpayee."</param>
    ''' <returns>SQL Statement</returns>
    ''' <remarks></remarks>
    Public Function GenerateSQLStatement(ByVal TableName As String, ByVal WhereClause As String, ByVal ParamArray ColNames() As String) As String
        If ColNames.Length = 0 Then
            ' With no column names it selects every column; for example, ("tblPayee", "PayeeID =
            ' 1") gives SELECT * FROM tblPayee WHERE PayeeID = 1. A WhereClause of Nothing or an
            ' empty string compares equal to Nothing, so either drops the WHERE, and Trim removes
            ' the trailing space.
            Return Trim("SELECT * FROM " & TableName & " " & IIf(WhereClause = Nothing, "", "WHERE " & WhereClause))
        End If

        Dim SqlStmt As String = "SELECT " & ColNames(0)

        If ColNames.Length > 1 Then
            Dim i As Long

            For i = 1 To ColNames.Length - 1
                SqlStmt &= ", " & ColNames(i)
            Next
        End If

        ' For example, ("tblPayee", Nothing, "A", "B") gives SELECT A, B FROM tblPayee. Names and
        ' the clause are pasted into the text as given, with no quoting.
        SqlStmt &= " FROM " & TableName & " " & IIf(WhereClause = Nothing, "", "WHERE " & WhereClause)

        Return Trim(SqlStmt)
    End Function

    ''' <summary>
    ''' It pads with a string to the right until it reaches the lenght required
    ''' </summary>
    ''' <param name="Value">Value to be formated</param>
    ''' <param name="FixLength">Length programmed</param>
    ''' <param name="Filler">Filler desired, by default blank space string</param>
    ''' <returns>String formated to the lenght required as required</returns>
    ''' <remarks></remarks>
    Public Function FillBlanks(ByVal Value As Object, ByVal FixLength As Integer, Optional ByVal Filler As String = " ") As String
        Return VALRENO.Utilities.Functions.FillBlanks(Value, FixLength, Filler)
    End Function

    ''' <summary>
    ''' This function formats the currency that is pass in the function.
    ''' </summary>
    ''' <param name="Value">Value to be formated</param>
    ''' <param name="FixLength">Length of the field</param>
    ''' <param name="Filler">Usually will pass a zero to be inserted in the field</param>
    ''' <returns>String that contains field lenght required</returns>
    ''' <remarks></remarks>
    Public Function FillCurrency(ByVal Value As Decimal, ByVal FixLength As Integer, Optional ByVal Filler As String = "0", Optional ByVal IncludeDecPos As Boolean = False) As String
        Return VALRENO.Utilities.Functions.FillCurrency(Value, FixLength, Filler, IncludeDecPos)
    End Function

    Public Sub OpenCalculator()
        ' Shell starts calc.exe, found through the system search path, and returns without
        ' waiting.
        Shell("calc.exe", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' Use this function to look up for a value in a table
    ''' </summary>
    ''' <param name="FieldName">Name of the field to look for</param>
    ''' <param name="TableName">The table it belongs to</param>
    ''' <param name="WHEREClause">Optional a WHERE clause can be added to the SQL Statement</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function LookUpValue(ByVal FieldName As String, ByVal TableName As String, Optional ByVal WHEREClause As String = Nothing)
        ' Builds SELECT Table.Field FROM Table with an optional WHERE. For example, ("PayeeName",
        ' "tblPayee", "PayeeID = 3") gives SELECT tblPayee.PayeeName FROM tblPayee WHERE PayeeID =
        ' 3.
        Dim DS As New DataSet
        ' This local adapter shadows the module's DA, so the lookup leaves the state used by
        ' UpdateDataset untouched.
        Dim DA As New OleDbDataAdapter
        Dim OleDbCom As New OleDbCommand
        Dim SqlStmt As String

        'Construct SQL Statement
        SqlStmt = "SELECT " & TableName & "." & FieldName & " FROM " & TableName & IIf(WHEREClause = Nothing, "", " WHERE " & WHEREClause)
        'OpenConnection
        OpenConnection()

        'Execute
        DA.SelectCommand = New OleDbCommand(SqlStmt, Conn)

        'Fill dataset
        Try
            DA.Fill(DS)
        Catch ex As Exception
            CloseConnection()
            ' A failed query and an empty result both give Nothing, so callers cannot tell them
            ' apart.
            Return Nothing
        End Try

        CloseConnection()

        If DS.Tables(0).Rows.Count = 0 Then Return Nothing

        ' Only the first row's value is returned, and it may be DBNull when the field is empty;
        ' the result is untyped.
        Return DS.Tables(0).Rows(0).Item(FieldName)
    End Function

    ''' <summary>
    ''' Blanks ControlNumber in every row of the named table.
    ''' </summary>
    Public Function ResetControlNoInTable(ByVal TableName As String) As Boolean
        Dim DS As New DataSet
        Dim DA As New OleDbDataAdapter
        Dim SqlStmt As String

        SqlStmt = "UPDATE " & TableName & " SET ControlNumber=''"

        'OpenConnection
        OpenConnection()

        'Execute
        DA.SelectCommand = New OleDbCommand(SqlStmt, Conn)

        'Fill dataset
        Try
            ' The UPDATE runs through Fill. It returns no rows, so DS stays empty and only whether
            ' it threw matters.
            DA.Fill(DS)
        Catch ex As Exception
            CloseConnection()
            Return False
        End Try

        CloseConnection()

        Return True
    End Function

    Public Function ResetControlNoTable() As Boolean

        Dim DS As New DataSet
        Dim DA As New OleDbDataAdapter
        Dim SqlStmt As String

        ' Removes every row of tblControlNumbers, using the DELETE * form that the Jet engine
        ' accepts.
        SqlStmt = "DELETE * FROM tblControlNumbers"

        'OpenConnection
        OpenConnection()

        'Execute
        DA.SelectCommand = New OleDbCommand(SqlStmt, Conn)

        'Fill dataset
        Try
            DA.Fill(DS)
        Catch ex As Exception
            CloseConnection()
            Return False
        End Try

        CloseConnection()

        Return True

    End Function

    Public Function SetControlNo4807C(ByVal ControlFrom As String, ByVal ControlTo As String, ByVal ControlMax As String) As Boolean

        Dim DS As New DataSet
        Dim DA As New OleDbDataAdapter
        Dim SqlStmt As String

        ' Only the row whose ControlFormID is 8 changes. The result is True even when no such row
        ' exists, because the number of changed rows is not read.
        SqlStmt = "UPDATE tblControlNumbers SET ControlFrom = ?, ControlTo = ?, ControlMax = ? WHERE (ControlFormID=8)"

        'OpenConnection
        OpenConnection()

        'Execute
        DA.SelectCommand = New OleDbCommand(SqlStmt, Conn)
        ' OLE DB binds ? placeholders by position, not by name, so these three must be added in
        ' the order the placeholders appear. If(x, "") turns a Nothing argument into an empty
        ' string.
        DA.SelectCommand.Parameters.AddWithValue("@ControlFrom", If(ControlFrom, ""))
        DA.SelectCommand.Parameters.AddWithValue("@ControlTo", If(ControlTo, ""))
        DA.SelectCommand.Parameters.AddWithValue("@ControlMax", If(ControlMax, ""))

        'Fill dataset
        Try
            DA.Fill(DS)
        Catch ex As Exception
            CloseConnection()
            Return False
        End Try

        CloseConnection()

        Return True

    End Function

    ''' <summary>
    ''' Counts the non-null values of FieldName. For example, ("PayeeID", "tblPayee", "Amended =
    ''' True") gives SELECT Count(tblPayee.PayeeID) AS PayeeID FROM tblPayee WHERE Amended = True.
    ''' The alias gives the result column the field's own name, which is how the value is read back.
    ''' </summary>
    Public Function RecordCount(ByVal FieldName As String, ByVal TableName As String, Optional ByVal WHEREClause As String = Nothing)
        Dim DS As New DataSet
        Dim DA As New OleDbDataAdapter
        Dim SqlStmt As String

        'Construct SQL Statement
        SqlStmt = "SELECT " & "Count(" & TableName & "." & FieldName & ") AS " & FieldName & " FROM " & TableName & IIf(WHEREClause = Nothing, "", " WHERE " & WHEREClause)
        'OpenConnection
        OpenConnection()

        'Execute
        DA.SelectCommand = New OleDbCommand(SqlStmt, Conn)

        'Fill dataset
        Try
            DA.Fill(DS)
        Catch ex As Exception
            CloseConnection()
            Return Nothing
        End Try

        CloseConnection()

        ' An aggregate without GROUP BY always yields one row, so Rows(0) exists and holds 0 when
        ' nothing matches. Nothing comes back only from a failed query.
        Return DS.Tables(0).Rows(0).Item(FieldName)

    End Function

    Public Function GetWSKey(ByVal strSSN As String, ByVal strpin As String) As String
        Dim encKey As String

        ' The encryption key is the employer number, the PIN and the last two characters of
        ' PayYear joined in that order. A different PIN or year therefore gives a different key.
        Dim eKey As New EncryptString(strSSN & strpin & Right(PayYear, 2))
        encKey = eKey.EncryptData(WSKey)
        Return encKey
    End Function

    Public Function CleanString(ByVal parString As String) As String
        Return VALRENO.Utilities.Functions.CleanString(parString)
    End Function

    ''' <summary>
    ''' Upper-cases each character and replaces any that is not a letter A to Z, a digit, or one of
    ''' . , # - space / with a space. Replacement is one for one, so the length is kept; for
    ''' example, José-1 becomes JOS -1. An empty input leaves newstr unassigned, so the result is
    ''' Nothing.
    ''' </summary>
    Public Function CleanStringV2(ByVal parString As String) As String
        Dim newstr As String
        For Each ch As Char In parString
            If UCase(ch) <> "A" And UCase(ch) <> "B" And UCase(ch) <> "C" And UCase(ch) <> "D" And UCase(ch) <> "E" And UCase(ch) <> "F" And UCase(ch) <> "G" And UCase(ch) <> "H" And UCase(ch) <> "I" And UCase(ch) <> "J" _
            And UCase(ch) <> "K" And UCase(ch) <> "L" And UCase(ch) <> "M" And UCase(ch) <> "N" And UCase(ch) <> "O" And UCase(ch) <> "P" And UCase(ch) <> "Q" And UCase(ch) <> "R" And UCase(ch) <> "S" And UCase(ch) <> "T" _
            And UCase(ch) <> "U" And UCase(ch) <> "V" And UCase(ch) <> "W" And UCase(ch) <> "X" And UCase(ch) <> "Y" And UCase(ch) <> "Z" And UCase(ch) <> "0" And UCase(ch) <> "1" And UCase(ch) <> "2" And UCase(ch) <> "3" And _
            UCase(ch) <> "4" And UCase(ch) <> "5" And UCase(ch) <> "6" And UCase(ch) <> "7" And UCase(ch) <> "8" And UCase(ch) <> "9" And UCase(ch) <> "." And UCase(ch) <> "," And UCase(ch) <> "#" And UCase(ch) <> "-" _
            And UCase(ch) <> " " And UCase(ch) <> "/" Then
                ch = " "
                newstr &= UCase(ch)
            Else
                newstr &= UCase(ch)
            End If
        Next

        Return newstr
    End Function

    Public Function RecAmount(ByVal dataset As DataSet) As Short
        ' The row count of the first table is returned as Short, so more than 32767 rows overflows
        ' on the conversion.
        Return dataset.Tables(0).Rows.Count
    End Function

    ''' <summary>
    ''' Declared as String, so the result is "0" for English and "1" for any other language.
    ''' </summary>
    Public Function LanguageID() As String
        If AppInfo.Language = EngLang Then
            Return 0
        Else
            Return 1
        End If
    End Function

    Public Function IsAdmin() As Boolean
        ' Under User Account Control, a process that was not started elevated returns False even
        ' for an administrator account.
        Dim WindowsID As WindowsIdentity = WindowsIdentity.GetCurrent()
        Dim WindowsPrincipal As WindowsPrincipal = New WindowsPrincipal(WindowsID)

        ' use IsInRole to determine whether the caller
        ' has administrator credentials
        Return WindowsPrincipal.IsInRole(WindowsBuiltInRole.Administrator)
    End Function

    ''' <summary>
    ''' Only builds the start settings; the caller must start the process. The runas verb needs
    ''' UseShellExecute and makes the shell ask for elevation.
    ''' </summary>
    Public Function RestartElevated(ByVal CurrentDirectory As String, ByVal ExecutablePath As String) As ProcessStartInfo
        Dim StartInfo As ProcessStartInfo = New ProcessStartInfo()

        ' The following properties run the new process as administrator
        StartInfo.UseShellExecute = True
        StartInfo.WorkingDirectory = CurrentDirectory
        StartInfo.FileName = ExecutablePath
        StartInfo.Verb = "runas"

        Return StartInfo
    End Function

    Public Function OpenManual()
        Dim ExecutePath As String
        Dim p As New Process
        Try

            ' English gets the English manual, and any other language gets the Spanish one.
            If AppInfo.Language = EngLang Then
                ExecutePath = GetApplicationPath() & "\Manual\Manual2010_ENG.pdf"

            Else
                ExecutePath = GetApplicationPath() & "\Manual\Manual2010_ESP.pdf"

            End If


            p.StartInfo.FileName = ExecutePath
            ' The PDF opens through its file association. Any failure, including a missing file,
            ' is reported as a missing PDF reader.
            p.Start()

        Catch ex As Exception
            MsgBox(GetTextLanguage("Please make sure you have installed a PDF reader to view the User Manual.", _
                                "Por favor asegurese de tener un lector de PDFs installado para poder ver el Manual del Usuario."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
        End Try
        ' Dispose runs on both paths; the function never returns a value.
        p.Dispose()
    End Function

    ''' <summary>
    ''' This funcion gets the information from a formatted txt file. 
    ''' Information it gets:
    ''' The Default Path where the Tax Return are stored in the system
    ''' The default Language it starts being used (English or Spanish)
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetDLLInfo()
        Try
            ' If the settings file cannot be opened, a default one is written and then opened. A
            ' second failure is not caught.
            FileOpen(1, DefaultDataPath & "\" & DLLName, OpenMode.Input, OpenAccess.Read)
        Catch
            CreateDefaultDLL()
            FileOpen(1, DefaultDataPath & "\" & DLLName, OpenMode.Input, OpenAccess.Read)
        End Try

        ' Reads default path
        AppInfo.DataPath = LineInput(1)

        ' An empty first line falls back to the default data folder.
        If AppInfo.DataPath = "" Then AppInfo.DataPath = DefaultDataPath

        ' Reads default language
        AppInfo.Language = LineInput(1)

        ' Verify values
        If AppInfo.Language <> SpaLang And AppInfo.Language <> EngLang Then AppInfo.Language = SpaLang
        ' Only the third line is optional. At end of file LineInput throws, the error is ignored,
        ' and LastOpen keeps its previous value.
        Try
            ' Reads last company opened
            AppInfo.LastOpen = Trim(LineInput(1))
        Catch

        End Try
        ' Closes file 1 so the other routines that use file number 1 can open it.
        FileClose(1)
    End Sub

    ''' <summary>
    ''' This function writes the information in the UserInfo.dll
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub WriteDLLInfo()
        ' Output mode overwrites the whole file, and the last line gets no line break. The folder
        ' already exists here, because GetDLLInfo creates it on a first run.
        FileOpen(1, DefaultDataPath & "\" & DLLName, OpenMode.Output, OpenAccess.Write)
        Print(1, AppInfo.DataPath)
        Print(1, vbCrLf)
        Print(1, AppInfo.Language)
        Print(1, vbCrLf)
        Print(1, AppInfo.LastOpen)
        FileClose(1)
    End Sub

    Public Sub CreateDefaultDLL()
        If Not Directory.Exists(DefaultDataPath) Then Directory.CreateDirectory(DefaultDataPath)

        Dim fil As FileStream
        Dim dllPath As String = DefaultDataPath & "\" & DLLName
        ' File.Create makes the file, or empties an existing one. It is closed at once so FileOpen
        ' can reopen it.
        fil = File.Create(dllPath)
        fil.Close()
        FileOpen(1, dllPath, OpenMode.Output, OpenAccess.Write)
        ' The defaults are the data folder, Spanish, and nine zeros for the last company.
        ' GetDLLInfo reads them back, so a fresh setup starts in Spanish.
        Print(1, DefaultDataPath)
        Print(1, vbCrLf)
        Print(1, SpaLang)
        Print(1, vbCrLf)
        Print(1, "000000000")
        Print(1, vbCrLf)
        FileClose(1)
    End Sub

    Public Function GetConnectionString(ByVal dbFilePath As String) As String
        Dim ConnectionString As String
        ' Builds an OLE DB connection string for the Jet provider from the database file, the
        ' workgroup file in the program folder, its user and password, and the database password.
        ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbFilePath & ";" & _
        "Jet OLEDB:System database=" & GetApplicationPath() & "\" & SystemName & ";" & _
        "User ID =" & SystemUser & ";" & _
        "Password=" & SystemPwd & ";" & _
        "Jet OLEDB:Database Password=" & DatabasePwd

        Return ConnectionString
    End Function

    Public Sub InitializeConnection(ByVal ConnString As String)
        ' The old connection is disposed, but adapters created earlier keep pointing at that
        ' disposed object.
        If Not Conn Is Nothing Then Conn.Dispose()
        Conn = New OleDbConnection(ConnString)
    End Sub

    Public Sub OpenConnection()
        'Open Connection
        If Conn.State <> ConnectionState.Open Then
            Try
                ' A failed open is shown to the user and closes the main form. Control then
                ' returns normally, so the caller carries on with its query.
                Conn.Open()
            Catch ex As Exception
                MsgBox(ex.Message)
                frmMain.Close()
            End Try
        End If
    End Sub

    Public Sub CloseConnection()
        'Close Connection
        Try
            ' Closes the connection whatever its state, even if the caller opened Conn itself.
            ' Errors while closing are ignored.
            If Conn.State <> ConnectionState.Closed Then Conn.Close()
        Catch
        End Try
    End Sub

End Module
