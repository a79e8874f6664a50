' Connects the 480.30 form plugin to whichever of three host interfaces loaded it. The
' module-level MyHostType picks the host. Each host-facing member branches on it, calls MyHost1,
' MyHost2 or MyHost3, and casts the tax return to AnnualTaxReturn, InformativeTaxReturn or
' IELTaxReturn to match. MyHostType and the matching host field must be set before any of these is
' used; until then MyHostType holds ANNUAL, its zero value. The remaining members report the
' plugin's name, version, expiration and table state, and create its table.
Imports GarmeVel.PluginInterface
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.DateAndTime

Module modUtilities
    ''' <summary>
    ''' Only the field that matches MyHostType is ever read; the other two may stay Nothing.
    ''' </summary>
    Public MyHost1 As PluginInterface2.IPluginHost
    Public MyHost2 As PluginInterface.IPluginHost
    Public MyHost3 As PluginInterface3.IPluginHost
    ''' <summary>
    ''' Shared by every call in the plugin, so changing it switches all members to another host at
    ''' once.
    ''' </summary>
    Public MyHostType As ReturnType

    Public Enum ReturnType
        ANNUAL
        PARENT
        IEL
    End Enum

#Region "FOR HOSTS"
    Public ReadOnly Property MyTaxReturnContainer(ByVal TaxReturn As Object) As System.Windows.Forms.Panel
        Get
            ' A return whose type does not match MyHostType makes CType throw
            ' InvalidCastException.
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
                ' Each path comes straight from the active host; the plugin keeps no path of its
                ' own.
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

    Public ReadOnly Property MyIsDemo() As Boolean
        Get
            ' The IEL host is never asked, so under it the plugin always reads as not a demo.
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

    Public ReadOnly Property MyEntityID(ByVal TaxReturn As Object) As Integer
        Get
            If MyHostType = ReturnType.ANNUAL Then
                ' Read from the return object itself; no host is consulted, but the cast still
                ' follows MyHostType.
                Return CType(TaxReturn, AnnualTaxReturn).EntityID
            ElseIf MyHostType = ReturnType.PARENT Then
                Return CType(TaxReturn, InformativeTaxReturn).EntityID
            Else
                Return CType(TaxReturn, IELTaxReturn).EntityID
            End If

        End Get
    End Property

    Public Sub MyErrorHandler(ByVal ex As Exception)
        If MyHostType = ReturnType.ANNUAL Then
            ' The exception is passed to the active host's error handler and not rethrown, so the
            ' caller carries on after this returns.
            MyHost1.ErrorHandler.Show(ex)
        ElseIf MyHostType = ReturnType.PARENT Then
            MyHost2.ErrorHandler.Show(ex)
        Else
            MyHost3.ErrorHandler.Show(ex)
        End If
    End Sub

    Public Sub CloseAllOpenedForms(ByVal TaxReturn As Object)
        If MyHostType = ReturnType.ANNUAL Then
            ' Controls.Clear removes every form from the return's panel without disposing them.
            MyHost1.TaxReturnContainer(CType(TaxReturn, AnnualTaxReturn)).Controls.Clear()
        ElseIf MyHostType = ReturnType.PARENT Then
            MyHost2.TaxReturnContainer(CType(TaxReturn, InformativeTaxReturn)).Controls.Clear()
        Else
            MyHost3.TaxReturnContainer(CType(TaxReturn, IELTaxReturn)).Controls.Clear()
        End If
    End Sub

    Public Sub OpenaForm(ByVal TaxReturn As Object, ByVal frm As UserControl)
        ' Docking is set before the form joins the panel so it fills it. Nothing already in the
        ' panel is removed; emptying it is CloseAllOpenedForms' job.
        frm.Dock = DockStyle.Fill
        frm.BringToFront()
        If MyHostType = ReturnType.ANNUAL Then
            MyHost1.TaxReturnContainer(CType(TaxReturn, AnnualTaxReturn)).Controls.Add(frm)
        ElseIf MyHostType = ReturnType.PARENT Then
            MyHost2.TaxReturnContainer(CType(TaxReturn, InformativeTaxReturn)).Controls.Add(frm)
        Else
            MyHost3.TaxReturnContainer(CType(TaxReturn, IELTaxReturn)).Controls.Add(frm)
        End If
    End Sub
#End Region

    Public ReadOnly Property MyActivationCode() As Integer
        Get
            Return 64
        End Get
    End Property

    ''' <summary>
    ''' The CREATE script is generated from the typed dataset's tblF48030 schema, so a column change
    ''' in dsClientData changes the table created here. On failure the host shows the error and
    ''' False is returned.
    ''' </summary>
    Public Function MyCreateStructure(ByVal Connection As System.Data.OleDb.OleDbConnection) As Boolean
        Dim COAFunc As New VALRENO.Utilities.Functions
        Dim sql As String = ""
        Dim DBFunc As New VALRENO.Utilities.OledbDatabases(Connection)
        Dim dstable As New dsClientData
        sql = COAFunc.GenerateTableScript(dstable.tblF48030)
        If DBFunc.ExecuteSQLStatement(sql) = False Then
            MyErrorHandler(DBFunc.returnedException)
            Return False
        End If
        Return True
    End Function


    Public ReadOnly Property MyDescription() As String
        Get
            ' Read from the plugin's own application settings.
            Return My.Settings.FormDescription
        End Get
    End Property

    Public Function MyFileConsistency(ByVal Connection As OleDbConnection) As Boolean
        ' Always True; the connection is not examined.
        Return True
    End Function

    ''' <summary>
    ''' True only when tblF48030 holds no rows for this EntityID.
    ''' </summary>
    Public ReadOnly Property MyIsEmpty(ByVal Connection As OleDbConnection, ByVal EntityID As Integer) As Boolean
        Get
            Dim daform As New GarmeVel.dsClientDataTableAdapters.tblF48030PartITableAdapter
            daform.Connection = Connection
            Try
                Dim count As Integer = daform.FormCount(EntityID)
                If count = 0 Then
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception
                MyErrorHandler(ex)
            End Try

        End Get
    End Property

    Public ReadOnly Property MyName() As String
        Get
            Return "F480.30"
        End Get
    End Property

    Public ReadOnly Property MyNextExpirationDate() As String
        Get
            ' MyCurrentTaxYear is text, and VB turns it into a number for + 1, so "2023" gives
            ' "2/28/2024", parsed by the current culture. The Date is returned as text in that
            ' culture's format.
            Dim d As Date = Date.Parse("2/28/" & (MyCurrentTaxYear + 1))
            Return d
        End Get
    End Property

    Public Sub MyReloadSettings()
        ' Rereads the stored settings and discards any unsaved change made to My.Settings.
        My.Settings.Reload()
    End Sub

    Public ReadOnly Property MyRemainingDays() As Integer
        Get
            ' DateDiff counts from the expiration to now, so the result is negative while the date
            ' is still ahead. With expiration 2/28/2024, 2/18/2024 gives -10 and 3/4/2024 gives 5.
            Return DateDiff(DateInterval.Day, Date.Parse(MyNextExpirationDate), Date.Now)
        End Get
    End Property

    Public ReadOnly Property MyReturnGroup() As String
        Get
            Return "DEPARTMENT OF THE TREASURY"
        End Get
    End Property

    ''' <summary>
    ''' The withholding host's transfer: the 480.6C stored for the entity fill its 480.30; the
    ''' period is not used.
    ''' </summary>
    Public Function MyTransferInformationToReturn(ByVal TaxReturn As InformativeTaxReturn, ByVal dateFrom As String, ByVal dateTo As String) As Boolean
        Return TransferFromReturns(TaxReturn)
    End Function

    Public ReadOnly Property MyVersion() As String
        Get
            ' The executing assembly is this plugin, so this is the plugin's version, not the
            ' host's.
            Return System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        End Get
    End Property

    Public ReadOnly Property MyTransferFromReturn() As Boolean
        Get
            Return True
        End Get
    End Property

End Module
