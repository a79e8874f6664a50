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
    ''' Until a host assigns it, MyHostType holds its default of zero, which is ANNUAL, so any
    ''' member called earlier reads MyHost1.
    ''' </summary>
    Public MyHostType As ReturnType

    ''' <summary>
    ''' Every three-way check in this module falls to MyHost3 through its Else branch, so any value
    ''' other than ANNUAL or PARENT is handled as IEL.
    ''' </summary>
    Public Enum ReturnType
        ANNUAL
        PARENT
        IEL
    End Enum

#Region "FOR HOSTS"
    ''' <summary>
    ''' CType casts TaxReturn to the return type of the active host, so passing a different return
    ''' object throws an InvalidCastException here.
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

    Public Sub MyErrorHandler(ByVal ex As Exception)
        If MyHostType = ReturnType.ANNUAL Then
            MyHost1.ErrorHandler.Show(ex)
        ElseIf MyHostType = ReturnType.PARENT Then
            MyHost2.ErrorHandler.Show(ex)
        Else
            MyHost3.ErrorHandler.Show(ex)
        End If
    End Sub

    Public Sub CloseOpenedForms(ByVal TaxReturn As Object)
        ' This removes every control from the host's panel, so a following OpenaForm call leaves
        ' its control as the panel's only child.
        MyTaxReturnContainer(TaxReturn).Controls.Clear()
    End Sub

    ''' <summary>
    ''' The control fills the whole return panel; callers close the open forms first.
    ''' </summary>
    Public Sub OpenaForm(ByVal TaxReturn As Object, ByVal frm As UserControl)
        ' Docking is set before the control is added, so the control is placed at full panel size
        ' when it joins the container.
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
    ''' Creates tblF499R2cW2c from the typed dataset's schema.
    ''' </summary>
    Public Function MyCreateStructure(ByVal Connection As OleDbConnection) As Boolean
        Dim COAFunc As New VALRENO.Utilities.Functions
        Dim DBFunc As New VALRENO.Utilities.OledbDatabases(Connection)
        Dim dstable As New dsClientData
        ' On failure the script is not retried. The exception kept by DBFunc is reported and the
        ' caller gets False.
        If DBFunc.ExecuteSQLStatement(COAFunc.GenerateTableScript(dstable.tblF499R2cW2c)) = False Then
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
        ' The connection is not examined, so the check always passes.
        Return True
    End Function

    ''' <summary>
    ''' True only when tblF499R2cW2c holds no rows for this EntityID.
    ''' </summary>
    Public ReadOnly Property MyIsEmpty(ByVal Connection As OleDbConnection, ByVal EntityID As Integer) As Boolean
        Get
            Try
                ' OleDb binds "?" placeholders by position, not by name, so the single parameter
                ' added next fills the EntityID slot.
                Dim cmd As New OleDbCommand("SELECT COUNT(F499R2cW2cID) FROM tblF499R2cW2c WHERE EntityID = ?", Connection)
                cmd.Parameters.AddWithValue("EntityID", EntityID)
                ' A closed connection is opened here and left open after the count.
                If Connection.State <> ConnectionState.Open Then Connection.Open()
                Return CInt(cmd.ExecuteScalar()) = 0
            Catch ex As Exception
                ' The Get then ends without a Return, so a failed query yields False, the Boolean
                ' default, and reads as "not empty".
                MyErrorHandler(ex)
            End Try
        End Get
    End Property

    Public ReadOnly Property MyName() As String
        Get
            Return "W-2c"
        End Get
    End Property

    Public ReadOnly Property MyNextExpirationDate() As String
        Get
            ' MyCurrentTaxYear is a String, so "+ 1" converts it to a number before adding. For
            ' example, "2011" gives 2012, and "2/28/2012" is parsed as month/day under the
            ' invariant culture. The Date is returned as a String formatted in the current
            ' culture.
            Dim d As Date = Date.Parse("2/28/" & (MyCurrentTaxYear + 1), System.Globalization.CultureInfo.InvariantCulture)
            Return d
        End Get
    End Property

    Public ReadOnly Property MyRemainingDays() As Integer
        Get
            ' CDate reads that string back using the current culture. DateDiff subtracts the
            ' expiration date from today, so the result is negative before the deadline. For
            ' example, an expiration of 2/28/2012 checked on 2/18/2012 gives -10.
            Return DateDiff(DateInterval.Day, CDate(MyNextExpirationDate), Date.Now)
        End Get
    End Property

    Public ReadOnly Property MyReturnGroup() As String
        Get
            Return "DEPARTMENT OF THE TREASURY"
        End Get
    End Property

    ''' <summary>
    ''' Corrections are made from filed W-2s, never from payroll: nothing is transferred.
    ''' </summary>
    Public Function MyTransferInformationToReturn(ByVal TaxReturn As PayrollTaxReturn, ByVal dateFrom As String, ByVal dateTo As String) As Boolean
        Return False
    End Function

    Public Function MyConvertFromPreviousYear() As Boolean
        ' Nothing is converted, yet success is reported unconditionally.
        Return True
    End Function

    Public ReadOnly Property MyVersion() As String
        Get
            Return System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        End Get
    End Property

    Public ReadOnly Property MyTransferFromReturn() As Boolean
        Get
            Return False
        End Get
    End Property
End Module
