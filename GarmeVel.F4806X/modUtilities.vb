' Connects a form plugin to whichever of three plugin hosts loaded it, and builds or upgrades the
' plugin's Access tables and saved queries. MyHostType picks the host. Each host-dependent member
' branches on it and reads only the matching MyHost1, MyHost2 or MyHost3 field, so that field must
' be assigned before any of them is called. Database work goes through an OledbDatabases wrapper.
' Its ExecuteSQLStatement returns False and keeps the exception in returnedException, which each
' step passes to ErrorHandler and so to the host's error display. MyCreateStructure lays out a new
' file, MyFileConsistency upgrades an existing one, and the remaining members report fixed names,
' the version and expiry values to the host.
Imports MSAccessManager
Imports GarmeVel.dsClientData
Imports GarmeVel.dsClientDataTableAdapters

Module modUtilities
    ''' <summary>
    ''' Only the field that matches MyHostType is read by the members below; the other two are never
    ''' touched, so they can stay Nothing.
    ''' </summary>
    Public MyHost1 As PluginInterface2.IPluginHost
    Public MyHost2 As PluginInterface.IPluginHost
    Public MyHost3 As PluginInterface3.IPluginHost
    ''' <summary>
    ''' ANNUAL pairs MyHost1 with AnnualTaxReturn, PARENT pairs MyHost2 with InformativeTaxReturn,
    ''' and IEL pairs MyHost3 with IELTaxReturn; every branch below follows this pairing.
    ''' </summary>
    Public Enum ReturnType
        ANNUAL
        PARENT
        IEL
    End Enum
    ''' <summary>
    ''' Until assigned this holds ANNUAL, the enum's first value, so an unset module routes every
    ''' call to MyHost1.
    ''' </summary>
    Public MyHostType As ReturnType
    Public MyActivationCode As Integer = 64

    ''' <summary>
    ''' TaxReturn is typed Object so one signature serves all three hosts. It must be the return
    ''' type that belongs to the current host, or the CType cast throws InvalidCastException. Any
    ''' host type that is neither ANNUAL nor PARENT falls to the Else branch and MyHost3.
    ''' </summary>
    Public ReadOnly Property TaxReturnContainer(ByVal TaxReturn As Object) As System.Windows.Forms.Panel
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.TaxReturnContainer(CType(TaxReturn, AnnualTaxReturn))
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.TaxReturnContainer(CType(TaxReturn, InformativeTaxReturn))
            Else
                Return MyHost3.TaxReturnContainer(CType(TaxReturn, IELTaxReturn))
            End If
        End Get
    End Property

    ''' <summary>
    ''' Both path properties pass the host's value through unchanged, and like the other routed
    ''' members they send IEL through the Else branch.
    ''' </summary>
    Public ReadOnly Property ApplicationDataPath() As String
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.ApplicationDataPath
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.ApplicationDataPath
            Else
                Return MyHost3.ApplicationDataPath
            End If
        End Get
    End Property

    Public ReadOnly Property ApplicationPath() As String
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.ApplicationPath
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.ApplicationPath
            Else
                Return MyHost3.ApplicationPath
            End If
        End Get
    End Property

    Public ReadOnly Property MyIsDemo() As Boolean
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.IsDemo
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.IsDemo
            End If
        End Get
    End Property

    ''' <summary>
    ''' The year comes back as text; MyNextExpirationDate converts it with CDbl, so it must hold a
    ''' number there.
    ''' </summary>
    Public ReadOnly Property CurrentTaxYear() As String
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.CurrentTaxYear
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.CurrentTaxYear
            Else
                Return MyHost3.CurrentTaxYear
            End If
        End Get
    End Property

    ''' <summary>
    ''' Shows the exception through the current host's error handler and then returns normally.
    ''' Callers in this module return False right after calling it, so the host display is the only
    ''' report of what failed.
    ''' </summary>
    Public Sub ErrorHandler(ByVal ex As Exception)
        If MyHostType = ReturnType.ANNUAL Then
            MyHost1.ErrorHandler.Show(ex)
        ElseIf MyHostType = ReturnType.PARENT Then
            MyHost2.ErrorHandler.Show(ex)
        Else
            MyHost3.ErrorHandler.Show(ex)
        End If
    End Sub

    ''' <summary>
    ''' Removes every control from the return's host panel, leaving it empty. OpenaForm only adds
    ''' controls, so a caller that wants a single visible form clears the panel first with this.
    ''' </summary>
    Public Sub CloseAllOpenedForms(ByVal TaxReturn As Object)
        If MyHostType = ReturnType.ANNUAL Then
            MyHost1.TaxReturnContainer(CType(TaxReturn, AnnualTaxReturn)).Controls.Clear()
        ElseIf MyHostType = ReturnType.PARENT Then
            MyHost2.TaxReturnContainer(CType(TaxReturn, InformativeTaxReturn)).Controls.Clear()
        Else
            MyHost3.TaxReturnContainer(CType(TaxReturn, IELTaxReturn)).Controls.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Sets the control to fill its parent and then adds it to the same panel TaxReturnContainer
    ''' would return for this host and return. The panel is resolved with the same casts, so
    ''' TaxReturn must match the host type here too.
    ''' </summary>
    Public Sub OpenaForm(ByVal TaxReturn As Object, ByVal frm As System.Windows.Forms.UserControl)
        frm.Dock = Windows.Forms.DockStyle.Fill
        frm.BringToFront()
        If MyHostType = ReturnType.ANNUAL Then
            MyHost1.TaxReturnContainer(CType(TaxReturn, AnnualTaxReturn)).Controls.Add(frm)
        ElseIf MyHostType = ReturnType.PARENT Then
            MyHost2.TaxReturnContainer(CType(TaxReturn, InformativeTaxReturn)).Controls.Add(frm)
        Else
            MyHost3.TaxReturnContainer(CType(TaxReturn, IELTaxReturn)).Controls.Add(frm)
        End If
    End Sub

    ''' <summary>
    ''' Builds a new file on Connection. Tables are generated from the dsClientData schema by
    ''' GenerateTableScript, and saved queries come as SQL text from QueryScripts; each statement
    ''' runs in turn. The first failure shows its exception and returns False without undoing the
    ''' statements that already ran, so a failed run leaves a partly built file. Returns True only
    ''' when every statement for the current host type succeeded.
    ''' </summary>
    Public Function MyCreateStructure(ByVal Connection As System.Data.OleDb.OleDbConnection) As Boolean
        Dim Builder As New VALRENO.Utilities.Functions
        Dim Database As VALRENO.Utilities.OledbDatabases
        Dim dsData As dsClientData
        Dim strSQLStatement As String = ""
        Dim Query As New QueryScripts

        ' The wrapper runs each statement on the caller's connection; this method neither opens
        ' nor closes it, so the connection's state belongs to the caller.
        Database = New VALRENO.Utilities.OledbDatabases(Connection)

        ' All four caption adapters share the caller's connection so that their Update calls write
        ' into the tables this method creates on that same connection.
        Dim F4806ACaption As New tblF4806ACaptionTableAdapter
        Dim F4806BCaption As New tblF4806BCaptionTableAdapter
        Dim F4806CCaption As New tblF4806CCaptionTableAdapter
        Dim F4806DCaption As New tblF4806DCaptionTableAdapter

        F4806ACaption.Connection = Connection
        F4806BCaption.Connection = Connection
        F4806CCaption.Connection = Connection
        F4806DCaption.Connection = Connection

        ' This fresh dataset serves as the schema source for GenerateTableScript and as a holding
        ' place for the caption rows; nothing here loads it from the database.
        dsData = New dsClientData

        ' Every host type gets the electronic filing log and the main F4806X table, created before
        ' anything else.
        strSQLStatement = Builder.GenerateTableScript(dsData.tblElectronicFilingLog)
        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        End If


        strSQLStatement = Builder.GenerateTableScript(dsData.tblF4806X)
        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        End If


        ' Sort settings and control numbers are created only in PARENT files.
        If (MyHostType = ReturnType.PARENT) Then
            strSQLStatement = Builder.GenerateTableScript(dsData.tblSortSettings)
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If
        End If



        If (MyHostType = ReturnType.PARENT) Then
            strSQLStatement = Builder.GenerateTableScript(dsData.tblControlNumbers)
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If
        End If

        strSQLStatement = Builder.GenerateTableScript(dsData.tblF4806ACaption)
        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        Else
            ' The caption rows come from an XML string resource. ReadXml adds them to the empty
            ' typed table as new rows, and Update then inserts each one through the adapter. The
            ' table must exist before that insert, which is why loading happens only in the Else
            ' branch after the create succeeded. The same pattern repeats for the B, C and D
            ' caption tables.
            dsData.tblF4806ACaption.ReadXml(New System.Xml.XmlTextReader(New System.IO.StringReader(My.Resources.tblF4806ACaption)))
            F4806ACaption.Update(dsData.tblF4806ACaption)
        End If

        strSQLStatement = Builder.GenerateTableScript(dsData.tblF4806BCaption)
        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        Else
            dsData.tblF4806BCaption.ReadXml(New System.Xml.XmlTextReader(New System.IO.StringReader(My.Resources.tblF4806BCaption)))
            F4806BCaption.Update(dsData.tblF4806BCaption)
        End If

        strSQLStatement = Builder.GenerateTableScript(dsData.tblF4806CCaption)
        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        Else
            dsData.tblF4806CCaption.ReadXml(New System.Xml.XmlTextReader(New System.IO.StringReader(My.Resources.tblF4806CCaption)))
            F4806CCaption.Update(dsData.tblF4806CCaption)
        End If

        strSQLStatement = Builder.GenerateTableScript(dsData.tblF4806DCaption)
        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        Else
            dsData.tblF4806DCaption.ReadXml(New System.Xml.XmlTextReader(New System.IO.StringReader(My.Resources.tblF4806DCaption)))
            F4806DCaption.Update(dsData.tblF4806DCaption)
        End If

        ' PARENT files get the transaction, master, detail, summary and transfer saved queries,
        ' created in this fixed order. MyFileConsistency later drops and recreates these same
        ' names for PARENT files and needs each of them to exist.
        If (MyHostType = ReturnType.PARENT) Then
            strSQLStatement = Query.qryTransactionsWithSummaryScritpt
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryTransactionsScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806A_TransScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806B_TransScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806C_TransScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806D_TransScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If


            strSQLStatement = Query.qryF4806A_MasterScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806B_MasterScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806C_MasterScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806D_MasterScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806A_DetailScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806B_DetailScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806C_DetailScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806D_DetailScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryPayeeYTDSummaryScript

            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryVendorListExclusionRemainingScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806A_Transfer()
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If


            strSQLStatement = Query.qryF4806B_Transfer()
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806C_Transfer()
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806D_Transfer()

            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            Else
                GoTo F4806X_Transfers
            End If
        End If

        strSQLStatement = Builder.GenerateTableScript(dsData.tblPayees)

        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        End If

        ' This adapter is given the same connection so its insert lands in the tblPayees just
        ' created above.
        Dim dbPayees As New tblPayeesTableAdapter
        Dim datePayees As Date = Date.Now

        dbPayees.Connection = Connection

        ' Seeds the new payee table with one placeholder row named VOID PAYEE, whose first value
        ' is 1 and whose last value is the time the structure was built. This runs only after the
        ' table's create succeeded.
        dbPayees.Insert(1, "VOID PAYEE", "999999999", "", "", "", "", "", "", "", 0, 0, 0, False, 0, 0, False, 0, datePayees)

        strSQLStatement = Builder.GenerateTableScript(dsData.tblPayeesAccts)

        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        End If


' All host types meet here. The corrections table and the three F4806X saved queries are created
' for every file, after the PARENT-only queries when those exist.
F4806X_Transfers:


        strSQLStatement = Builder.GenerateTableScript(dsData.tblF4806XC)
        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        End If

        strSQLStatement = Query.qryF4806X_Corr
        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        End If

        strSQLStatement = Query.qryF4806X_NoCorr
        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        End If

        strSQLStatement = Query.qryF4806X_ElectronicFiling
        If Not Database.ExecuteSQLStatement(strSQLStatement) Then
            ErrorHandler(Database.returnedException)
            Return False
        End If

        ' ANNUAL and PARENT files get qryF4806C_Transfer here when it lacks the F4806With11
        ' column. ANNUAL files skip the PARENT block, so this is their only path to that query.
        ' PARENT files created it a moment earlier, and the column check decides whether another
        ' create is attempted.
        If MyHostType <> ReturnType.IEL Then

            If Not Database.ColumnExists("F4806With11", "qryF4806C_Transfer") Then
                strSQLStatement = Query.qryF4806C_Transfer()
                If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                    ErrorHandler(Database.returnedException)
                    Return False
                End If
            End If

        End If


        Return True
    End Function

    Public ReadOnly Property MyDescription() As String
        Get
            Return My.Settings.FormDescription
        End Get
    End Property

    ''' <summary>
    ''' Brings an existing file up to the current layout on Connection, guarding each change with a
    ''' column check so a file that already has the columns is left alone. Like MyCreateStructure,
    ''' it stops at the first failed statement, shows the exception and returns False, leaving
    ''' earlier changes in place.
    ''' </summary>
    Public Function MyFileConsistency(ByVal Connection As System.Data.OleDb.OleDbConnection) As Boolean
        Dim Builder As New VALRENO.Utilities.Functions
        Dim Database As VALRENO.Utilities.OledbDatabases
        Dim dsData As dsClientData
        Dim strSQLStatement As String = ""
        Dim Query As New QueryScripts

        Database = New VALRENO.Utilities.OledbDatabases(Connection)


        dsData = New dsClientData


        ' Adds the BankAnswer bit column, with a default of 0, to each of the two form tables only
        ' where ColumnExists reports it missing.
        If Not Database.ColumnExists("BankAnswer", dsData.tblF4806X.TableName) Then
            If Not Database.ExecuteSQLStatement("ALTER TABLE tblF4806X ADD COLUMN BankAnswer bit DEFAULT 0") Then
                ErrorHandler(Database.returnedException)
                Return False
            End If
        End If

        If Not Database.ColumnExists("BankAnswer", dsData.tblF4806XC.TableName) Then
            If Not Database.ExecuteSQLStatement("ALTER TABLE tblF4806XC ADD COLUMN BankAnswer bit DEFAULT 0") Then
                ErrorHandler(Database.returnedException)
                Return False
            End If
        End If

        ' PARENT files whose qryF4806X_NoCorr lacks F4806With11 or F4806DLine9B get their whole
        ' set of saved queries rebuilt. VB's And and Or evaluate both operands, so both
        ' ColumnExists checks run even for other host types. Each query is dropped and then
        ' recreated from QueryScripts, so every one must already exist. A failed DROP stops the
        ' method before the remaining queries are rebuilt, and a failed create after a successful
        ' drop leaves that query absent.
        If MyHostType = ReturnType.PARENT And (Not Database.ColumnExists("F4806With11", "qryF4806X_NoCorr") Or _
        Not Database.ColumnExists("F4806DLine9B", "qryF4806X_NoCorr")) Then

            ' Each name is dropped before its script runs so the script can create the query again
            ' under the same name; the pairs below follow the order MyCreateStructure uses.
            strSQLStatement = "DROP PROCEDURE qryTransactionsWithSummary"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryTransactionsWithSummaryScritpt
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If


            strSQLStatement = "DROP PROCEDURE qryTransactions"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryTransactionsScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806A_Trans"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If


            strSQLStatement = Query.qryF4806A_TransScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806B_Trans"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806B_TransScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806C_Trans"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806C_TransScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806D_Trans"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806D_TransScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If


            strSQLStatement = "DROP PROCEDURE qryF4806A_Master"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806A_MasterScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806B_Master"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806B_MasterScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806C_Master"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806C_MasterScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806D_Master"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806D_MasterScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806A_Detail"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806A_DetailScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806B_Detail"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806B_DetailScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806C_Detail"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806C_DetailScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806D_Detail"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806D_DetailScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If


            strSQLStatement = "DROP PROCEDURE qryPayeeYTDSummary"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If


            strSQLStatement = Query.qryPayeeYTDSummaryScript

            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryVendorListExclusionRemaining"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryVendorListExclusionRemainingScript
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806A_Transfer"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806A_Transfer()
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806B_Transfer"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806B_Transfer()
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806C_Transfer"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806C_Transfer()
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806D_Transfer"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806D_Transfer()
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            ' The three F4806X queries are rebuilt last, after the transfer queries, matching the
            ' order in which MyCreateStructure first creates them.
            strSQLStatement = "DROP PROCEDURE qryF4806X_Corr"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If


            strSQLStatement = Query.qryF4806X_Corr
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806X_NoCorr"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806X_NoCorr
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = "DROP PROCEDURE qryF4806X_ElectronicFiling"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806X_ElectronicFiling
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If
        End If


        ' This check runs whether or not the block above ran. A PARENT file whose qryF4806X_NoCorr
        ' is already current but whose qryF4806C_Transfer lacks F4806With11 still gets that one
        ' query dropped and rebuilt, which again requires the query to exist.
        If MyHostType = ReturnType.PARENT And Not Database.ColumnExists("F4806With11", "qryF4806C_Transfer") Then
            strSQLStatement = "DROP PROCEDURE qryF4806C_Transfer"
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If

            strSQLStatement = Query.qryF4806C_Transfer()
            If Not Database.ExecuteSQLStatement(strSQLStatement) Then
                ErrorHandler(Database.returnedException)
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Counts the entity's form rows with the adapter's FormCount query on the caller's connection;
    ''' a count of zero means the file holds no form for EntityID and gives True, and any other
    ''' count gives False.
    ''' </summary>
    Public ReadOnly Property MyIsEmpty(ByVal Connection As System.Data.OleDb.OleDbConnection, ByVal EntityID As Integer) As Boolean
        Get
            Dim recNumber As Integer

            Dim dsQueries As New GarmeVel.dsClientDataTableAdapters.tblF4806XTableAdapter

            dsQueries.Connection = Connection

            Try

                recNumber = dsQueries.FormCount(EntityID)

                If recNumber = 0 Then
                    Return True
                Else
                    Return False
                End If

            Catch ex As Exception
                ErrorHandler(ex)
            End Try

        End Get
    End Property

    Public ReadOnly Property MyName() As String
        Get
            ' Fixed form name reported to the host; it does not depend on the host type.
            Return "F480.6X"
        End Get
    End Property

    ''' <summary>
    ''' Builds the text "2/28/" followed by the year after CurrentTaxYear. The + binds tighter than
    ''' &amp;, so CDbl(year) + 1 is computed first and then appended; a tax year Y gives the string
    ''' 2/28/ and Y+1. Date.Parse reads that string under the current culture, and CStr turns the
    ''' date back into text in the current culture's format. A non-numeric CurrentTaxYear makes CDbl
    ''' throw.
    ''' </summary>
    Public ReadOnly Property MyNextExpirationDate() As String
        Get
            Dim tempDate As Date
            tempDate = Date.Parse("2/28/" & CDbl(CurrentTaxYear) + 1)
            Return CStr(tempDate)
        End Get
    End Property

    Public Sub MyReloadSettings()
        ' Re-reads the stored settings values, discarding in-memory changes, so MyDescription
        ' afterwards returns the stored FormDescription.
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property MyRemainingDays() As Integer
        Get
            ' Parses the text from MyNextExpirationDate again and counts whole days from that date
            ' to now, as DateDiff subtracts its second date's position from its first. The result
            ' is negative while the current date is before February 28 of the year after the tax
            ' year, zero on that day, and positive after it.
            Return CInt(DateDiff(DateInterval.Day, Date.Parse(MyNextExpirationDate), Date.Now))
        End Get
    End Property

    Public ReadOnly Property MyReturnGroup() As String
        Get
            ' Fixed group name reported to the host, the same for every host type.
            Return "DEPARTMENT OF THE TREASURY"
        End Get
    End Property

    ''' <summary>
    ''' Reads EntityID from the return, casting it to AnnualTaxReturn for ANNUAL hosts and to
    ''' InformativeTaxReturn for every other host type. It then hands the return, that ID and the
    ''' two date strings unchanged to FillReturn and passes on its Boolean result.
    ''' </summary>
    Public Function MyTransferInformationToReturn(ByVal TaxReturn As Object, _
    ByVal dateFrom As String, ByVal dateTo As String) As Boolean

        Dim EntityID As Integer

        If MyHostType = ReturnType.ANNUAL Then
            EntityID = CType(TaxReturn, AnnualTaxReturn).EntityID
        Else
            EntityID = CType(TaxReturn, InformativeTaxReturn).EntityID
        End If

        Return FillReturn(TaxReturn, EntityID, dateFrom, dateTo)

    End Function

    Public ReadOnly Property MyVersion() As String
        Get
            ' Reports the version of the assembly that contains this module, so it changes only
            ' when this plugin is rebuilt with a new version.
            Return Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        End Get
    End Property

    Public ReadOnly Property MyThisTransferFromReturn() As Boolean
        Get
            ' Answers True on every call, for every host type.
            Return True
        End Get
    End Property
End Module
