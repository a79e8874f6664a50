Imports GarmeVel.PluginInterface
Imports System.Data.OleDb

''' <summary>
''' What the plugin asks of whichever host loaded it: MyHostType tells which of MyHost1 (annual),
''' MyHost2 (payroll) or MyHost3 (IEL) is set, and every member reads from that one.
''' </summary>
Module modUtilities
    Public MyHost1 As PluginInterface2.IPluginHost
    Public MyHost2 As PluginInterface.IPluginHost
    Public MyHost3 As PluginInterface3.IPluginHost
    ''' <summary>
    ''' MyHostType must match the host field that was assigned. Left unset it is ANNUAL, the enum's
    ''' zero value, and MyHost1 is read.
    ''' </summary>
    Public MyHostType As ReturnType

    ''' <summary>
    ''' The members below treat any value other than ANNUAL and PARENT as IEL, except MyIsDemo.
    ''' </summary>
    Public Enum ReturnType
        ANNUAL
        PARENT
        IEL
    End Enum

#Region "FOR HOSTS"
    ''' <summary>
    ''' TaxReturn is cast to the current host's return type, so a return of another type throws
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property MyTaxReturnContainer(ByVal TaxReturn As Object) As System.Windows.Forms.Panel
        Get
            If MyHostType = ReturnType.ANNUAL Then
                Return MyHost1.TaxReturnContainer(CType(TaxReturn, AnnualTaxReturn))
            ElseIf MyHostType = ReturnType.PARENT Then
                Return MyHost2.TaxReturnContainer(CType(TaxReturn, PayrollTaxReturn))
            Else
                Return MyHost3.TaxReturnContainer(CType(TaxReturn, IELTaxReturn))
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
    ''' The plugin's catch blocks report through here, so every error goes to the current host's
    ''' ErrorHandler.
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

    ''' <summary>
    ''' Clearing the panel takes every control off it, including the forms added by OpenaForm.
    ''' </summary>
    Public Sub CloseOpenedForms(ByVal TaxReturn As Object)
        MyTaxReturnContainer(TaxReturn).Controls.Clear()
    End Sub

    ''' <summary>
    ''' The control fills the whole return panel; callers close the open forms first.
    ''' </summary>
    Public Sub OpenaForm(ByVal TaxReturn As Object, ByVal frm As UserControl)
        ' Docking is set before the control is added, so it fills the panel as soon as it appears.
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
    ''' Creates tblF499R2W2 from the typed dataset's schema, with the report's hidden-name columns.
    ''' </summary>
    Public Function MyCreateStructure(ByVal Connection As OleDbConnection) As Boolean
        Dim COAFunc As New VALRENO.Utilities.Functions
        Dim DBFunc As New VALRENO.Utilities.OledbDatabases(Connection)
        ' A fresh dataset is used, so the added columns change only this copy of the schema.
        Dim dstable As New dsClientData
        ' The table also holds the columns the report adapter selects under the names the code hides.
        For Each hidden As String In dsClientData.tblRptF499R2W2DataTable.HiddenColumns
            ' Each hidden column is added as a Decimal with default 0 before the script is
            ' generated from the table.
            dstable.tblF499R2W2.Columns.Add(hidden, GetType(Decimal)).DefaultValue = 0D
        Next
        If DBFunc.ExecuteSQLStatement(COAFunc.GenerateTableScript(dstable.tblF499R2W2)) = False Then
            ' On failure the exception kept by the database helper is shown and False is returned.
            MyErrorHandler(DBFunc.returnedException)
            Return False
        End If
        Return True
    End Function

    Public ReadOnly Property MyDescription() As String
        Get
            Return My.Settings.FormDescription
        End Get
    End Property

    Public Function MyFileConsistency(ByVal Connection As OleDbConnection) As Boolean
        ' Always reports the file as consistent; the connection is not used.
        Return True
    End Function

    ''' <summary>
    ''' True only when tblF499R2W2 holds no rows for this EntityID.
    ''' </summary>
    Public ReadOnly Property MyIsEmpty(ByVal Connection As OleDbConnection, ByVal EntityID As Integer) As Boolean
        Get
            Try
                Dim cmd As New OleDbCommand("SELECT COUNT(F499R2W2ID) FROM tblF499R2W2 WHERE EntityID = ?", Connection)
                cmd.Parameters.AddWithValue("EntityID", EntityID)
                ' The connection is opened when needed and left open afterward.
                If Connection.State <> ConnectionState.Open Then Connection.Open()
                Return CInt(cmd.ExecuteScalar()) = 0
            Catch ex As Exception
                ' After the error is shown the getter ends without a Return, so it yields False,
                ' the Boolean default.
                MyErrorHandler(ex)
            End Try
        End Get
    End Property

    Public ReadOnly Property MyName() As String
        Get
            Return "W-2"
        End Get
    End Property

    Public ReadOnly Property MyNextExpirationDate() As String
        Get
            ' MyCurrentTaxYear is a string, and adding 1 converts it to a number. So tax year Y
            ' gives February 28 of Y + 1, parsed with the invariant culture.
            Dim d As Date = Date.Parse("2/28/" & (MyCurrentTaxYear + 1), System.Globalization.CultureInfo.InvariantCulture)
            ' The Date is turned into a string with the current culture, which CDate in
            ' MyRemainingDays parses back.
            Return d
        End Get
    End Property

    Public ReadOnly Property MyRemainingDays() As Integer
        Get
            ' DateDiff subtracts the expiration from now. Ten days before expiration this gives
            ' -10, and the result turns positive once it has passed.
            Return DateDiff(DateInterval.Day, CDate(MyNextExpirationDate), Date.Now)
        End Get
    End Property

    Public ReadOnly Property MyReturnGroup() As String
        Get
            Return "DEPARTMENT OF THE TREASURY"
        End Get
    End Property

    Public Function MyTransferInformationToReturn(ByVal TaxReturn As PayrollTaxReturn, ByVal EntityID As Integer, ByVal dateFrom As String, ByVal dateTo As String) As Boolean
        ' The payroll period arrives as strings and is handed unchanged to FillReturn.
        Return modTransferToReturn.FillReturn(TaxReturn, EntityID, dateFrom, dateTo)
    End Function

    Public ReadOnly Property MyVersion() As String
        Get
            Return System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        End Get
    End Property

    Public ReadOnly Property MyTransferFromReturn() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Function ExecuteSQLStatement(ByVal SQL As String, ByVal Connection As OleDbConnection) As Boolean
        ' Runs the SQL through a new helper on the given connection and returns its success flag.
        Dim DBFunc As New VALRENO.Utilities.OledbDatabases(Connection)
        Return DBFunc.ExecuteSQLStatement(SQL)
    End Function

    ''' <summary>
    ''' An SSN may not start with 000, be one digit repeated, run consecutively (123456789,
    ''' 012345678 ...), or be eight equal digits followed by any digit.
    ''' </summary>
    Public Function ValidSocialSecurity(ByVal SSN As String) As Boolean
        ' Any SSN starting with 000 is invalid, whatever its length.
        If Left(SSN, 3) = "000" Then Return False
        ' A 9-digit string found inside the doubled digit sequence is an ascending run that may
        ' wrap past 9, so 123456789 and 890123456 both fail. An empty SSN is also contained, but
        ' the length check lets it pass.
        If "01234567890123456789".Contains(SSN) AndAlso SSN.Length = 9 Then Return False
        ' For each digit d, a nine-digit SSN that starts with eight d's fails, so 111111112 and
        ' 555555555 both return False.
        For Value As Integer = 0 To 9
            If SSN.Length = 9 AndAlso Left(SSN, 8) = New String(CChar(Value.ToString), 8) Then Return False
        Next
        Return True
    End Function
End Module
