Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace dsClientDataTableAdapters

    ''' <summary>
    ''' What the adapters below share: a connection set by the caller, ClearBeforeFill, and a fill,
    ''' scalar or command run with positional (?) parameters; Update writes a typed table back
    ''' through commands built from its columns.
    ''' </summary>
    Public MustInherit Class SimpleTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Holds the connection that every fill, scalar and command of this adapter uses. It stays
        ''' Nothing until the Connection property is first read.
        ''' </summary>
        Private _connection As OleDbConnection
        ''' <summary>
        ''' Starts True, so unless a caller turns it off, each fill empties the target table first.
        ''' </summary>
        Private _clearBeforeFill As Boolean = True

        ''' <summary>
        ''' The first read builds a connection from the ConnectionString setting and keeps it, so
        ''' later calls share that one instance. Assigning Nothing makes the next read build a fresh
        ''' one. Nothing here opens the connection; the AdapterKit calls open and close it as
        ''' needed.
        ''' </summary>
        Friend Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New OleDbConnection(Global.GarmeVel.My.MySettings.Default.ConnectionString)
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OleDbConnection)
                Me._connection = value
            End Set
        End Property

        ''' <summary>
        ''' Only FillTable reads this. When it is False, fetched rows are added to what the table
        ''' already holds. If the table has a primary key, the DataAdapter refreshes rows with a
        ''' matching key instead of adding duplicates.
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
        ''' The values fill the ? placeholders of sql from left to right, so their order must match
        ''' the query text. With no values, the query runs without parameters. The result is the
        ''' number of rows the fill added or refreshed.
        ''' </summary>
        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return AdapterKit.Fill(Me.Connection, dataTable, sql, values)
        End Function

        ''' <summary>
        ''' Returns the number of rows the statement affected, for example 0 when a DELETE matches
        ''' nothing.
        ''' </summary>
        Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Return AdapterKit.Execute(Me.Connection, sql, values)
        End Function

        ''' <summary>
        ''' Returns the first column of the first row. A query with no rows gives Nothing and a Null
        ''' value gives DBNull, so callers check for both, as GetCompanyName does.
        ''' </summary>
        Protected Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Return AdapterKit.Scalar(Me.Connection, sql, values)
        End Function
    End Class

    ''' <summary>Commands with positional parameters, and the write-back of a typed table.</summary>
    Friend Module AdapterKit

        ''' <summary>
        ''' OleDb binds parameters by position, not by name, so the names p0, p1 and so on only keep
        ''' them distinct, and the Nth value feeds the Nth ?. For example, values {7, Nothing} give
        ''' p0 = 7 and p1 = DBNull.Value. Nothing is swapped for DBNull because OleDb treats a
        ''' parameter whose value is Nothing as unset rather than as Null.
        ''' </summary>
        Friend Function NewCommand(ByVal conn As OleDbConnection, ByVal sql As String, ByVal values() As Object) As OleDbCommand
            Dim cmd As New OleDbCommand(sql, conn)
            For Each v As Object In values
                cmd.Parameters.Add(New OleDbParameter("p" & cmd.Parameters.Count, If(v Is Nothing, Global.System.DBNull.Value, v)))
            Next
            Return cmd
        End Function

        Friend Function Fill(ByVal conn As OleDbConnection, ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal values() As Object) As Integer
            ' OleDbDataAdapter.Fill opens a closed connection itself and closes it afterwards, so
            ' unlike Execute and Scalar this needs no open/close handling. A connection the caller
            ' already opened is left open.
            Return New OleDbDataAdapter(NewCommand(conn, sql, values)).Fill(dataTable)
        End Function

        Friend Function Execute(ByVal conn As OleDbConnection, ByVal sql As String, ByVal values() As Object) As Integer
            Dim cmd As OleDbCommand = NewCommand(conn, sql, values)
            ' Remembers whether this call is the one that opens the connection. Only a connection
            ' opened here is closed again, so a caller that opened it first, for example to run
            ' several statements in a row, finds it still open.
            Dim wasClosed As Boolean = (cmd.Connection.State = Global.System.Data.ConnectionState.Closed)
            If wasClosed Then cmd.Connection.Open()
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                ' Because this sits in the Finally block, the close also runs when the statement
                ' throws, so a failed statement does not leave the shared connection open.
                If wasClosed Then cmd.Connection.Close()
            End Try
        End Function

        Friend Function Scalar(ByVal conn As OleDbConnection, ByVal sql As String, ByVal values() As Object) As Object
            Dim cmd As OleDbCommand = NewCommand(conn, sql, values)
            ' Uses the same open-only-if-closed pattern as Execute, for the same reason.
            Dim wasClosed As Boolean = (cmd.Connection.State = Global.System.Data.ConnectionState.Closed)
            If wasClosed Then cmd.Connection.Open()
            Try
                Return cmd.ExecuteScalar()
            Finally
                If wasClosed Then cmd.Connection.Close()
            End Try
        End Function

        ''' <summary>The typed table's columns, as a select list (EntityID1 is the entity's id again, as the joins named it).</summary>
        Friend Function ColumnList(ByVal dataTable As Global.System.Data.DataTable) As String
            ' Columns with an Expression are computed in memory and have no stored field, so they
            ' are left out. The list follows the typed table's column order. For example, columns
            ' EntityID, CompanyName, EntityID1 and a computed Total give "EntityID, CompanyName,
            ' EntityID AS EntityID1".
            Return String.Join(", ", dataTable.Columns.Cast(Of Global.System.Data.DataColumn)().Where(Function(c) c.Expression = "").Select(Function(c) If(c.ColumnName = "EntityID1", "EntityID AS EntityID1", c.ColumnName)))
        End Function

        ''' <summary>
        ''' Writes the table's changed, added and deleted rows to dbTable, keyed on keyColumn;
        ''' the other columns of the typed table are the ones written.
        ''' </summary>
        Friend Function Update(ByVal conn As OleDbConnection, ByVal dataTable As Global.System.Data.DataTable, ByVal dbTable As String, ByVal keyColumn As String, ByVal ParamArray skip() As String) As Integer
            ' These are the written columns: every stored column except the key, EntityID1 and any
            ' names in skip. This one array sets both the order of the SET and INSERT lists and
            ' the order in which their parameters are added below. Because the ? placeholders are
            ' positional, the two must stay in step.
            Dim names As String() = dataTable.Columns.Cast(Of Global.System.Data.DataColumn)().Where(Function(c) c.Expression = "" AndAlso c.ColumnName <> keyColumn AndAlso c.ColumnName <> "EntityID1" AndAlso Not skip.Contains(c.ColumnName)).Select(Function(c) c.ColumnName).ToArray()
            Dim da As New OleDbDataAdapter()
            ' For names {A, B} and key F48030ID this gives "UPDATE tblF48030 SET A = ?, B = ?
            ' WHERE (F48030ID = ?)". The key parameter is added last so that it matches the final
            ' placeholder.
            da.UpdateCommand = New OleDbCommand("UPDATE " & dbTable & " SET " & String.Join(", ", names.Select(Function(n) n & " = ?")) & " WHERE (" & keyColumn & " = ?)", conn)
            For Each n As String In names
                ' The parameters carry no value of their own. For each row, Update copies the
                ' row's current value of SourceColumn into them.
                da.UpdateCommand.Parameters.Add(New OleDbParameter(n, Nothing) With {.SourceColumn = n})
            Next
            ' The key is read from the row's Original version, so a row whose key was changed in
            ' memory is still matched to the record it was loaded from.
            da.UpdateCommand.Parameters.Add(New OleDbParameter("Original_" & keyColumn, Nothing) With {.SourceColumn = keyColumn, .SourceVersion = Global.System.Data.DataRowVersion.Original})
            ' The key column is not in names, so it is left out of the insert list, and a new
            ' row's key value in the table is not sent.
            da.InsertCommand = New OleDbCommand("INSERT INTO " & dbTable & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n) "?")) & ")", conn)
            For Each n As String In names
                da.InsertCommand.Parameters.Add(New OleDbParameter(n, Nothing) With {.SourceColumn = n})
            Next
            ' Deleted rows have only an Original version, which is the version this key parameter
            ' reads.
            da.DeleteCommand = New OleDbCommand("DELETE FROM " & dbTable & " WHERE (" & keyColumn & " = ?)", conn)
            da.DeleteCommand.Parameters.Add(New OleDbParameter("Original_" & keyColumn, Nothing) With {.SourceColumn = keyColumn, .SourceVersion = Global.System.Data.DataRowVersion.Original})
            ' A new row's unset amounts and flags are written as the file's defaults (0, False), not as Null.
            For Each r As Global.System.Data.DataRow In dataTable.Rows
                ' Only Added rows get defaults. A modified row whose amount is Null keeps Null in
                ' its UPDATE.
                If r.RowState <> Global.System.Data.DataRowState.Added Then Continue For
                For Each c As Global.System.Data.DataColumn In dataTable.Columns
                    ' Convert.ChangeType(0, ...) gives 0D for a Decimal column and False for a
                    ' Boolean one. This changes the caller's rows, so they show these values after
                    ' the call too. It must run before da.Update, which accepts each row's changes
                    ' once it is written.
                    If c.Expression = "" AndAlso r.IsNull(c) AndAlso (c.DataType Is GetType(Decimal) OrElse c.DataType Is GetType(Boolean)) Then r(c) = Convert.ChangeType(0, c.DataType)
                Next
            Next
            ' The adapter opens and closes a closed connection itself, runs the command that
            ' matches each row's state and returns the number of rows written, skipping unchanged
            ' rows. An UPDATE or DELETE that affects no record raises a DBConcurrencyException.
            Return da.Update(dataTable)
        End Function
    End Module

    ''' <summary>The 480.30 of an entity, as the side panel lists it (one per entity).</summary>
    Public Class tblFormsTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblFormsDataTable, ByVal EntityID As Integer) As Integer
            ' Reads only EntityID and F48030ID of the entity's records.
            Return FillTable(dataTable, "SELECT EntityID, F48030ID FROM tblF48030 WHERE (EntityID = ?)", EntityID)
        End Function

        Public Overridable Function InsertForm(ByVal EntityID As Integer) As Integer
            ' Only EntityID is supplied, so the other fields of the new record take whatever the
            ' database gives them. Returns the affected count, which is 1 on success.
            Return Execute("INSERT INTO tblF48030 (EntityID) VALUES (?)", EntityID)
        End Function

        Public Overridable Function DeleteForm(ByVal EntityID As Integer) As Integer
            ' Removes every 480.30 record of the entity, not a single one. Returns how many were
            ' removed, or 0 when there were none.
            Return Execute("DELETE FROM tblF48030 WHERE (EntityID = ?)", EntityID)
        End Function
    End Class

    ''' <summary>
    ''' Reads and writes the entity's tblBasicInfo record through the shared SimpleTableAdapter and
    ''' AdapterKit calls.
    ''' </summary>
    Public Class tblBasicInfoTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblBasicInfoDataTable, ByVal EntityID As Integer) As Integer
            ' The select list comes from a new, empty typed table, so it follows the schema of
            ' tblBasicInfoDataTable rather than anything already in the passed table.
            Return FillTable(dataTable, "SELECT " & AdapterKit.ColumnList(New dsClientData.tblBasicInfoDataTable) & " FROM tblBasicInfo WHERE (EntityID = ?)", EntityID)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblBasicInfoDataTable) As Integer
            ' Because the table is keyed on EntityID, UPDATE and DELETE match on it and it is left
            ' out of the written columns.
            Return AdapterKit.Update(Me.Connection, dataTable, "tblBasicInfo", "EntityID")
        End Function

        Public Overridable Function GetCompanyName(ByVal EntityID As Integer) As String
            Dim ret As Object = Scalar("SELECT CompanyName FROM tblBasicInfo WHERE (EntityID = ?)", EntityID)
            ' Nothing means the entity has no record, and DBNull means the record has no company
            ' name. Both return Nothing, so callers test a single case.
            If ret Is Nothing OrElse ret Is Global.System.DBNull.Value Then Return Nothing
            Return CStr(ret)
        End Function
    End Class

    Public Class tblElectronicFilingLogTableAdapter
        Inherits SimpleTableAdapter

        Public Overridable Function Insert(ByVal EntityID As Integer, ByVal TotalCount As Integer, ByVal TotalBilled As Decimal, ByVal TotalWithheld As Decimal, ByVal EFDate As Date, ByVal EFTime As Date, ByVal EFBy As Integer, ByVal EFForm As String) As Integer
            ' The eight values follow the column order of the INSERT, with EFDate and EFTime
            ' passed as two separate Date values.
            Return Execute("INSERT INTO tblElectronicFilingLog (EntityID, TotalCount, TotalBilled, TotalWithheld, EFDate, EFTime, EFBy, EFForm) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", EntityID, TotalCount, TotalBilled, TotalWithheld, EFDate, EFTime, EFBy, EFForm)
        End Function
    End Class

    Public Class tblSelectedSpecialistTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblSelectedSpecialistDataTable) As Integer
            ' There is no filter, so every specialist record is read.
            Return FillTable(dataTable, "SELECT SelectedSpecialistID, SpecialistFullName, SpecialistSocialSecurity FROM tblSelectedSpecialist")
        End Function
    End Class

    ''' <summary>Counts of the entity's 480.6X of a type, all and e-filed; the same for corrections.</summary>
    Public Class tblF4806XAllTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4806XAllDataTable, ByVal EntityID As Integer, ByVal F4806XType As String) As Integer
            ' COUNT(*) returns one row even when nothing matches, so the table ends with a single
            ' FormsCount row, which is 0 when there are none.
            Return FillTable(dataTable, "SELECT COUNT(*) AS FormsCount FROM tblF4806X WHERE (EntityID = ?) AND (F4806XType = ?)", EntityID, F4806XType)
        End Function
    End Class

    Public Class tblF4806XEFTableAdapter
        Inherits SimpleTableAdapter

        ''' <summary>
        ''' The parameters come type first, then entity, which is the reverse of tblF4806XAll's
        ''' Fill. This matches the order of the placeholders in this query.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4806XEFDataTable, ByVal F4806XType As String, ByVal EntityID As Integer) As Integer
            Return FillTable(dataTable, "SELECT COUNT(*) AS EFCount FROM tblF4806X WHERE (F4806XType = ?) AND (EntityID = ?) AND (EFiled = True)", F4806XType, EntityID)
        End Function
    End Class

    Public Class tblF4806XcAllTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4806XcAllDataTable, ByVal F4806XType As String) As Integer
            ' There is no entity filter here, so the count covers every tblF4806XC record of the
            ' type.
            Return FillTable(dataTable, "SELECT COUNT(*) AS FormsCount FROM tblF4806XC WHERE (F4806XType = ?)", F4806XType)
        End Function
    End Class

    Public Class tblF4806XcEFTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4806XcEFDataTable, ByVal F4806XType As String) As Integer
            ' This is like tblF4806XcAll's count but limited to e-filed records. It is again not
            ' limited to one entity.
            Return FillTable(dataTable, "SELECT COUNT(*) AS EFCount FROM tblF4806XC WHERE (F4806XType = ?) AND (EFiled = True)", F4806XType)
        End Function
    End Class

    ''' <summary>The last e-filing date of the 480.6C (type 5) and of their corrections.</summary>
    Public Class tblF4806CEFDateTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4806CEFDateDataTable) As Integer
            ' The type is fixed in the query text, so no parameters are passed. When no record
            ' matches, MAX still returns one row, with a Null EFDate.
            Return FillTable(dataTable, "SELECT MAX(EFiledDate) AS EFDate FROM tblF4806X WHERE (F4806XType = '5') AND (EFiled = True)")
        End Function
    End Class

    Public Class tblF4806CCEFDateTableAdapter
        Inherits SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4806CCEFDateDataTable) As Integer
            ' Works the same as the 480.6C date query, but reads tblF4806XC.
            Return FillTable(dataTable, "SELECT MAX(EFiledDate) AS EFDate FROM tblF4806XC WHERE (F4806XType = '5') AND (EFiled = True)")
        End Function
    End Class

    ''' <summary>Part I (boxes by column and line) of the entity's 480.30, in tblF48030.</summary>
    Partial Public Class tblF48030PartITableAdapter

        Private _connection As OleDbConnection
        Private _adapter As OleDbDataAdapter
        Private _clearBeforeFill As Boolean = True

        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As OleDbConnection
            Get
                ' Built from the same ConnectionString setting as the SimpleTableAdapter classes,
                ' so a new instance works against the same database unless a caller assigns
                ' another connection.
                If (Me._connection Is Nothing) Then
                    Me._connection = New OleDbConnection(Global.GarmeVel.My.MySettings.Default.ConnectionString)
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OleDbConnection)
                Me._connection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>(1) counts the entity's 480.30 (FormCount).</summary>
        Protected ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' A new array and a new command are built on each read, so a parameter value set
                ' on one read is gone on the next. Keep the command in a variable, replace its 0
                ' with the entity id in Parameters(0).Value, then run it. Index 0 holds Nothing.
                Return New OleDbCommand() {Nothing, AdapterKit.NewCommand(Me.Connection, "SELECT COUNT(*) FROM tblF48030 WHERE (EntityID = ?)", New Object() {0})}
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF48030PartIDataTable, ByVal EntityID As Integer) As Integer
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' The select list comes from an empty tblF48030PartIDataTable, so only Part I's
            ' columns are read from tblF48030.
            Return AdapterKit.Fill(Me.Connection, dataTable, "SELECT " & AdapterKit.ColumnList(New dsClientData.tblF48030PartIDataTable) & " FROM tblF48030 WHERE (EntityID = ?)", New Object() {EntityID})
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblF48030PartIDataTable) As Integer
            ' Both this adapter and the Part II adapter are keyed on F48030ID, so each writes only
            ' its own typed table's columns to the same tblF48030 record.
            Return AdapterKit.Update(Me.Connection, dataTable, "tblF48030", "F48030ID")
        End Function
    End Class

    ''' <summary>Part II (monthly tax paid, withheld and deposited) of the entity's 480.30, in tblF48030.</summary>
    Partial Public Class tblF48030PartIITableAdapter

        Private _connection As OleDbConnection
        Private _adapter As OleDbDataAdapter
        Private _clearBeforeFill As Boolean = True

        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New OleDbConnection(Global.GarmeVel.My.MySettings.Default.ConnectionString)
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OleDbConnection)
                Me._connection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF48030PartIIDataTable, ByVal EntityID As Integer) As Integer
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Same as Part I's Fill, with Part II's set of columns.
            Return AdapterKit.Fill(Me.Connection, dataTable, "SELECT " & AdapterKit.ColumnList(New dsClientData.tblF48030PartIIDataTable) & " FROM tblF48030 WHERE (EntityID = ?)", New Object() {EntityID})
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblF48030PartIIDataTable) As Integer
            Return AdapterKit.Update(Me.Connection, dataTable, "tblF48030", "F48030ID")
        End Function
    End Class

    Partial Public Class tblF48030TableAdapter

        Private _adapter As OleDbDataAdapter
        Private _clearBeforeFill As Boolean = True

        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter()
                    ' The builder attaches itself to the adapter's RowUpdating event, so it stays
                    ' in effect after the local goes out of scope. When Update runs, it derives
                    ' insert, update and delete commands from the adapter's SelectCommand.
                    Dim builder As New OleDbCommandBuilder(Me._adapter)
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OleDbConnection)
                Me._connection = value
                ' Clearing the cached commands makes the next CommandCollection read build them
                ' again on the new connection, so no command keeps using the old one.
                Me._commandCollection = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                ' The commands are built once and cached until the connection is replaced.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>Marks the entity's 480.30 e-filed on the given date (cmd 2).</summary>
        Public Overridable Function UpdateEfiledtoTrueState(ByVal EfiledDate As Date, ByVal Original_EntityID As Integer) As Integer
            Dim command As OleDbCommand = Me.CommandCollection(2)
            ' Parameters are set by position: Parameters(0) receives the date and Parameters(1)
            ' the entity id.
            command.Parameters(0).Value = EfiledDate
            command.Parameters(1).Value = Original_EntityID
            ' Opens only a closed connection and closes only what it opened, as AdapterKit.Execute
            ' does. The Finally block also covers a failing statement.
            Dim wasClosed As Boolean = (command.Connection.State = Global.System.Data.ConnectionState.Closed)
            If wasClosed Then command.Connection.Open()
            Try
                Return command.ExecuteNonQuery()
            Finally
                If wasClosed Then command.Connection.Close()
            End Try
        End Function
    End Class

End Namespace

Namespace dsTransferToReturnTableAdapters

    ''' <summary>The entity's 480.30 row the transfers fill (tblF48030).</summary>
    Partial Public Class tblF48030TableAdapter

        Private _connection As OleDbConnection
        Private _adapter As OleDbDataAdapter
        Private _clearBeforeFill As Boolean = True

        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New OleDbConnection(Global.GarmeVel.My.MySettings.Default.ConnectionString)
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OleDbConnection)
                Me._connection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As dsTransferToReturn.tblF48030DataTable, ByVal EntityID As Integer) As Integer
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Uses AdapterKit from dsClientDataTableAdapters. The columns read are those of
            ' dsTransferToReturn's own tblF48030DataTable.
            Return dsClientDataTableAdapters.AdapterKit.Fill(Me.Connection, dataTable, "SELECT " & dsClientDataTableAdapters.AdapterKit.ColumnList(New dsTransferToReturn.tblF48030DataTable) & " FROM tblF48030 WHERE (EntityID = ?)", New Object() {EntityID})
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsTransferToReturn.tblF48030DataTable) As Integer
            Return dsClientDataTableAdapters.AdapterKit.Update(Me.Connection, dataTable, "tblF48030", "F48030ID")
        End Function
    End Class

    ''' <summary>The entity's 480.6C lines of Part I and Part II, by caption (saved queries).</summary>
    Public Class qryF4806C_Detail_Part1TableAdapter
        Inherits dsClientDataTableAdapters.SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsTransferToReturn.qryF4806C_Detail_Part1DataTable, ByVal EntityID As Integer) As Integer
            ' Reads the saved query qryF4806C_Detail_Part1 as if it were a table, filtered on its
            ' EntityID column.
            Return FillTable(dataTable, "SELECT CaptionNumber, AmountBilled, AmountWithheld FROM qryF4806C_Detail_Part1 WHERE (EntityID = ?)", EntityID)
        End Function
    End Class

    Public Class qryF4806C_Detail_Part2TableAdapter
        Inherits dsClientDataTableAdapters.SimpleTableAdapter

        Public Overloads Overridable Function Fill(ByVal dataTable As dsTransferToReturn.qryF4806C_Detail_Part2DataTable, ByVal EntityID As Integer) As Integer
            Return FillTable(dataTable, "SELECT TransMonth, AmountBilled, AmountWithheld FROM qryF4806C_Detail_Part2 WHERE (EntityID = ?)", EntityID)
        End Function
    End Class

End Namespace
