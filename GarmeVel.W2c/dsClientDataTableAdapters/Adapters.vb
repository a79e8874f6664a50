Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters

    ''' <summary>
    ''' What the small adapters below share: a connection set by the caller, ClearBeforeFill, and
    ''' a fill or command run with positional (?) parameters.
    ''' </summary>
    Public MustInherit Class SimpleTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        ''' <summary>
        ''' The getter creates a connection from the ConnectionString setting only when none has
        ''' been set, and keeps it for later reads. Commands built by NewCommand take the connection
        ''' current at that moment, so a later assignment affects only commands built afterwards.
        ''' </summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.GarmeVel.My.MySettings.Default.ConnectionString)
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
            End Set
        End Property

        ''' <summary>
        ''' When True, which is the default, FillTable empties the table before filling it, so rows
        ''' from an earlier fill, such as one for another EntityID, do not remain. When False, the
        ''' new rows are loaded into the table alongside the rows already there.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' OleDb parameters are positional, so the values bind to the ? marks in the order given.
        ''' The names p0, p1 and so on are labels only. For example, Insert1("tblX", "Name", 1)
        ''' binds p0 = "tblX", p1 = "Name" and p2 = 1.
        ''' </summary>
        Protected Function NewCommand(ByVal sql As String, ByVal ParamArray values() As Object) As Global.System.Data.OleDb.OleDbCommand
            Dim cmd As New Global.System.Data.OleDb.OleDbCommand(sql, Me.Connection)
            For Each v As Object In values
                ' Only Nothing is turned into DBNull. A zero or an empty string is passed as it
                ' is.
                cmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("p" & cmd.Parameters.Count, If(v Is Nothing, Global.System.DBNull.Value, v)))
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' OleDbDataAdapter.Fill opens a closed connection and closes it again itself, so no open
        ''' or close is needed here. The return value is the number of rows the fill added.
        ''' </summary>
        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Dim da As New Global.System.Data.OleDb.OleDbDataAdapter(NewCommand(sql, values))
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return da.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Execute opens the connection only when it is not already open, and remembers the state
        ''' it found. It returns the number of rows ExecuteNonQuery reports as affected.
        ''' </summary>
        Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Dim cmd As Global.System.Data.OleDb.OleDbCommand = NewCommand(sql, values)
            Dim previousConnectionState As Global.System.Data.ConnectionState = cmd.Connection.State
            ' The Open flag is tested with And, so a connection whose state includes Open is used
            ' as it stands.
            If ((cmd.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                cmd.Connection.Open()
            End If
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                ' Because this runs in Finally, a failing statement still closes a connection that
                ' Execute opened itself. A connection the caller left open stays open, so several
                ' calls can share it.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    cmd.Connection.Close()
                End If
            End Try
        End Function
    End Class

    ''' <summary>The list of W-2c forms of one entity.</summary>
    Public Class tblF499R2cW2cGridViewTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF499R2cW2cGridViewDataTable, ByVal EntityID As Integer) As Integer
            ' Selects only the columns the list shows, ordered by CompleteName.
            Return FillTable(dataTable, "SELECT F499R2cW2cID, EntityID, SocialSecurityNoCorr, CompleteName, ControlNumberCorr FROM tblF499R2cW2c WHERE EntityID = ? ORDER BY CompleteName", EntityID)
        End Function
    End Class

    Partial Public Class tblBasicInfoTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblBasicInfoDataTable, ByVal EntityID As Integer) As Integer
            Return FillTable(dataTable, "SELECT * FROM tblBasicInfo WHERE EntityID = ?", EntityID)
        End Function
    End Class

    Public Class tblSortSettingsTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblSortSettingsDataTable, ByVal TableName As String) As Integer
            ' The rows come back ordered by SortOrder, so their order is the order in which the
            ' fields apply.
            Return FillTable(dataTable, "SELECT SortSettingID, TableName, FieldName, SortOrder, Description FROM tblSortSettings WHERE TableName = ? ORDER BY SortOrder", TableName)
        End Function

        ''' <summary>
        ''' Deletes every row for that TableName. Inserting rows with Insert1 afterwards rebuilds
        ''' that table's sort list from nothing.
        ''' </summary>
        Public Overridable Function DeletebyTableName(ByVal TableName As String) As Integer
            Return Execute("DELETE FROM tblSortSettings WHERE TableName = ?", TableName)
        End Function

        ''' <summary>
        ''' Description is not in the column list, so a new row takes that column's default.
        ''' </summary>
        Public Overridable Function Insert1(ByVal TableName As String, ByVal FieldName As String, ByVal SortOrder As Integer) As Integer
            Return Execute("INSERT INTO tblSortSettings (TableName, FieldName, SortOrder) VALUES (?, ?, ?)", TableName, FieldName, SortOrder)
        End Function
    End Class

    Partial Public Class tblPayrollSettingsTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblPayrollSettingsDataTable, ByVal EntityID As Integer) As Integer
            Return FillTable(dataTable, "SELECT * FROM tblPayrollSettings WHERE EntityID = ?", EntityID)
        End Function
    End Class

    Public Class tblF499R3TableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF499R3DataTable, ByVal EntityID As Integer) As Integer
            Return FillTable(dataTable, "SELECT * FROM tblF499R3 WHERE EntityID = ?", EntityID)
        End Function
    End Class

    ''' <summary>The W-2c totals and signature data of one entity (saved query qryElectronicFiling_W2c).</summary>
    Public Class qryElectronicFiling_W2cTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.qryElectronicFiling_W2cDataTable, ByVal EntityID As Integer) As Integer
            Return FillTable(dataTable, "SELECT * FROM qryElectronicFiling_W2c WHERE EntityID = ?", EntityID)
        End Function
    End Class

    ''' <summary>The W-2 totals of the 499R-3 (saved query qrySummary_F499R3).</summary>
    Public Class qrySummary_F499R3TableAdapter
        Inherits SimpleTableAdapter

        ''' <summary>
        ''' There is no EntityID filter, so every row the saved query yields is loaded.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.qrySummary_F499R3DataTable) As Integer
            Return FillTable(dataTable, "SELECT * FROM qrySummary_F499R3")
        End Function
    End Class

    ''' <summary>
    ''' The designer's holder of the form's adapters; the form saves through tblF499R2cW2cTableAdapter.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' UpdateOrderOption only names an order. Nothing in this class acts on it.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        ''' <summary>
        ''' These are plain auto-properties, so the class holds the adapters and settings and runs
        ''' no updates itself. All of them start as Nothing or False until assigned.
        ''' </summary>
        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property tblF499R2cW2cTableAdapter As tblF499R2cW2cTableAdapter
        Public Property tblBasicInfo2TableAdapter As Global.System.ComponentModel.Component
        Public Property tblControlNumbersTableAdapter As Global.System.ComponentModel.Component
        Public Property tblEmployeesTableAdapter As Global.System.ComponentModel.Component
        Public Property tblF499R3TableAdapter As Global.System.ComponentModel.Component
        Public Property tblSortSettingsTableAdapter As Global.System.ComponentModel.Component
    End Class

End Namespace

Namespace dsClientDataTableAdapters

    Partial Public Class tblBasicInfoTableAdapter
        ''' <summary>
        ''' GetCompanyName returns Nothing both when no row matches, because ExecuteScalar gives
        ''' Nothing, and when CompanyName is DBNull. Otherwise it returns the first matching row's
        ''' value as a String. It follows the same open-then-restore connection pattern as Execute.
        ''' </summary>
        Public Overridable Function GetCompanyName(ByVal EntityID As Integer) As String
            Dim cmd As Global.System.Data.OleDb.OleDbCommand = NewCommand("SELECT CompanyName FROM tblBasicInfo WHERE EntityID = ?", EntityID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = cmd.Connection.State
            If (previousConnectionState And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open Then cmd.Connection.Open()
            Try
                Dim value As Object = cmd.ExecuteScalar()
                If value Is Nothing OrElse value Is Global.System.DBNull.Value Then Return Nothing
                Return CType(value, String)
            Finally
                ' The connection is closed only if it was closed before the call, which keeps a
                ' connection opened by the caller open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then cmd.Connection.Close()
            End Try
        End Function
    End Class

    Partial Public Class tblPayrollSettingsTableAdapter
        ''' <summary>
        ''' GetTable fills a brand-new table on each call, so ClearBeforeFill makes no difference
        ''' here and the caller receives only that entity's rows.
        ''' </summary>
        Public Overridable Function GetTable(ByVal EntityID As Integer) As dsClientData.tblPayrollSettingsDataTable
            Dim dataTable As New dsClientData.tblPayrollSettingsDataTable
            Me.Fill(dataTable, EntityID)
            Return dataTable
        End Function
    End Class

End Namespace
