Imports GarmeVel.PluginInterface
Imports System.Data.OleDb

''' <summary>
''' What the plugin asks of whichever host loaded it: MyHostType tells which of MyHost1 (annual),
''' MyHost2 (informative) or MyHost3 (IEL) is set, and every member reads from that one.
''' </summary>
Module modUtilities
    ''' <summary>
    ''' Only the field matching MyHostType is read by the members below, so the other two can stay
    ''' Nothing.
    ''' </summary>
    Public MyHost1 As PluginInterface2.IPluginHost
    Public MyHost2 As PluginInterface.IPluginHost
    Public MyHost3 As PluginInterface3.IPluginHost
    ''' <summary>
    ''' ANNUAL is the enum's zero value, so until the host sets this field every member reads
    ''' MyHost1.
    ''' </summary>
    Public MyHostType As ReturnType

    ''' <summary>
    ''' PARENT is the informative host, and its returns are cast to InformativeTaxReturn throughout.
    ''' </summary>
    Public Enum ReturnType
        ANNUAL
        PARENT
        IEL
    End Enum

#Region "FOR HOSTS"
    ''' <summary>
    ''' TaxReturn is cast to the host's return type, so a return of another type throws
    ''' InvalidCastException. The branches set the pattern for the members below: ANNUAL, then
    ''' PARENT, and any other value goes to the IEL host.
    ''' </summary>
    Public ReadOnly Property MyTaxReturnContainer(ByVal TaxReturn As Object) As System.Windows.Forms.Panel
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

    Public ReadOnly Property MyApplicationDataPath() As String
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

    Public ReadOnly Property MyApplicationPath() As String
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

    ''' <summary>
    ''' The IEL host is never asked and always reports False.
    ''' </summary>
    Public ReadOnly Property MyIsDemo() As Boolean
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.IsDemo
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.IsDemo
            End If
            Return False
        End Get
    End Property

    Public ReadOnly Property MyCurrentTaxYear() As String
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
    ''' The catch blocks in these files pass their exceptions here, and the host's own ErrorHandler
    ''' shows them.
    ''' </summary>
    Public Sub MyErrorHandler(ByVal ex As Exception)
        If MyHostType = ReturnType.ANNUAL Then
            MyHost1.ErrorHandler.Show(ex)
        ElseIf MyHostType = ReturnType.PARENT Then
            MyHost2.ErrorHandler.Show(ex)
        Else
            MyHost3.ErrorHandler.Show(ex)
        End If
    End Sub

    Public Sub CloseAllOpenedForms(ByVal TaxReturn As Object)
        ' Clear removes every control from the panel, so whatever form was shown is gone before
        ' OpenaForm adds the next one.
        MyTaxReturnContainer(TaxReturn).Controls.Clear()
    End Sub

    ''' <summary>
    ''' The control fills the whole return panel; callers close the open forms first.
    ''' </summary>
    Public Sub OpenaForm(ByVal TaxReturn As Object, ByVal frm As UserControl)
        frm.Dock = DockStyle.Fill
        frm.BringToFront()
        MyTaxReturnContainer(TaxReturn).Controls.Add(frm)
    End Sub
#End Region

    Public ReadOnly Property MyActivationCode() As Integer
        Get
            Return 64
        End Get
    End Property

    ''' <summary>
    ''' Creates tblF4807C and its corrections table tblF4807Cc from the typed dataset's schema, then
    ''' the saved queries of QueryScripts that the e-file, export and reports read; under the
    ''' withholding host also the sort settings and control numbers tables when the file lacks them.
    ''' </summary>
    Public Function MyCreateStructure(ByVal Connection As OleDbConnection) As Boolean
        Dim util As New VALRENO.Utilities.Functions
        Dim DBFunc As New VALRENO.Utilities.OledbDatabases(Connection)
        Dim dstable As New dsClientData
        Dim Query As New QueryScripts
        dstable.tblF4807Cc.Columns.Add("AccountID", GetType(Integer)).DefaultValue = 0 ' the correction print reads it; the typed table lacks it
        ' The five scripts run in this order. The first failure shows its error and returns False,
        ' and any statements that already ran stay applied.
        For Each statement As String In {util.GenerateTableScript(dstable.tblF4807C), util.GenerateTableScript(dstable.tblF4807Cc), Query.qryF4807C_NoCorr, Query.qryF4807C_Corr, Query.qryF4807C_ElectronicFiling}
            If DBFunc.ExecuteSQLStatement(statement) = False Then
                MyErrorHandler(DBFunc.returnedException)
                Return False
            End If
        Next
        ' These two tables are made only under the PARENT host. TableExists is checked first, and
        ' AndAlso skips the script for a table that already exists, so it is never rebuilt.
        If MyHostType = ReturnType.PARENT Then
            For Each table As DataTable In {dstable.tblSortSettings, dstable.tblControlNumbers}
                If Not DBFunc.TableExists(table.TableName) AndAlso Not DBFunc.ExecuteSQLStatement(util.GenerateTableScript(table)) Then
                    MyErrorHandler(DBFunc.returnedException)
                    Return False
                End If
            Next
        End If
        Return True
    End Function

    Public ReadOnly Property MyDescription() As String
        Get
            ' The text comes from the plugin's application settings.
            Return My.Settings.FormDescription
        End Get
    End Property

    ''' <summary>
    ''' This always reports the file as consistent.
    ''' </summary>
    Public Function MyFileConsistency() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' True only when tblF4807C holds no rows for this EntityID.
    ''' </summary>
    Public ReadOnly Property MyIsEmpty(ByVal Connection As OleDbConnection, ByVal EntityID As Integer) As Boolean
        Get
            Try
                Dim cmd As New OleDbCommand("SELECT COUNT(F4807CID) FROM tblF4807C WHERE EntityID = ?", Connection)
                cmd.Parameters.AddWithValue("EntityID", EntityID)
                ' The connection is opened only for this query and is left open.
                If Connection.State <> ConnectionState.Open Then Connection.Open()
                Return CInt(cmd.ExecuteScalar()) = 0
            Catch ex As Exception
                ' After the error is shown, the getter ends without a Return, so the property
                ' yields False, the Boolean default.
                MyErrorHandler(ex)
            End Try
        End Get
    End Property

    Public ReadOnly Property MyName() As String
        Get
            Return "F480.7C"
        End Get
    End Property

    Public ReadOnly Property MyNextExpirationDate() As String
        Get
            ' MyCurrentTaxYear + 1 converts the year text to a number, so "2011" gives 2012 and
            ' the date 28 February 2012, parsed with the invariant culture as month/day/year.
            Dim d As Date = Date.Parse("2/28/" & (MyCurrentTaxYear + 1), System.Globalization.CultureInfo.InvariantCulture)
            ' The Date is returned as a String in the current culture's format.
            Return d
        End Get
    End Property

    Public ReadOnly Property MyRemainingDays() As Integer
        Get
            ' DateDiff counts from the expiration date to now, so the result is negative before
            ' that date and positive after it: 10 days before gives -10.
            Return DateDiff(DateInterval.Day, CDate(MyNextExpirationDate), Date.Now)
        End Get
    End Property

    Public ReadOnly Property MyReturnGroup() As String
        Get
            Return "DEPARTMENT OF THE TREASURY"
        End Get
    End Property

    ''' <summary>
    ''' 480.7C takes nothing from the payroll return.
    ''' </summary>
    Public Function MyTransferInformationToReturn(ByVal dateFrom As String, ByVal dateTo As String) As Boolean
        Return True
    End Function

    Public ReadOnly Property MyVersion() As String
        Get
            ' This is the version of the running plugin assembly itself.
            Return System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        End Get
    End Property

    Public ReadOnly Property MyTransferFromReturn() As Boolean
        Get
            Return False
        End Get
    End Property
End Module
