Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters

    '''<summary>
    '''The connection and command plumbing the adapters below share: each command is Jet SQL with
    '''? parameters, bound in order.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class QueryTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Stays Nothing until the Connection getter first runs. Printpdf assigns the return file's
        ''' connection before each Fill, so that connection is used and the default one is never
        ''' built.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        ''' <summary>
        ''' True by default, so every Fill replaces the table's rows. Printpdf reads each count
        ''' table at Rows(0), and that only works while the old rows are cleared first.
        ''' </summary>
        Private _clearBeforeFill As Boolean = True

        ''' <summary>
        ''' The getter builds a connection from the ConnectionString setting only when none has been
        ''' assigned. NewCommand captures whatever connection is current, so assign it before
        ''' calling any Fill, Execute or Scalar.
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
        ''' When False, FillBy appends rows instead of clearing. A repeated count query would then
        ''' leave its earlier result at Rows(0).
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
        ''' OLE DB binds ? markers by position, not by name. The values must come in the same order
        ''' as the markers, and "p0", "p1" are only labels. For example, ("... EntityID = ? AND
        ''' F4806XType = ?", 7, "3") binds 7 then "3". A Nothing value is sent as DBNull.
        ''' </summary>
        Protected Function NewCommand(ByVal sql As String, ByVal ParamArray values() As Object) As Global.System.Data.OleDb.OleDbCommand
            Dim cmd As New Global.System.Data.OleDb.OleDbCommand(sql, Me.Connection)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("p" & i, If(values(i) Is Nothing, CObj(Global.System.DBNull.Value), values(i))))
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' OleDbDataAdapter.Fill opens a closed connection and closes it again afterward, and it
        ''' leaves an open one open. The return value is the number of rows added to the table.
        ''' </summary>
        Protected Function FillBy(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Dim da As New Global.System.Data.OleDb.OleDbDataAdapter(Me.NewCommand(sql, values))
            Return da.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Returns the rows affected by the statement. InsertForm and DeleteForm pass their result
        ''' straight through.
        ''' </summary>
        Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Dim cmd As Global.System.Data.OleDb.OleDbCommand = Me.NewCommand(sql, values)
            Dim previousConnectionState As Global.System.Data.ConnectionState = cmd.Connection.State
            If ((cmd.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then cmd.Connection.Open()
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                ' Closes only a connection this call opened. A caller that holds the connection
                ' open keeps it open after the statement.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then cmd.Connection.Close()
            End Try
        End Function

        ''' <summary>
        ''' ExecuteScalar returns the first column of the first row, or Nothing when the query
        ''' yields no rows. It can also return DBNull for a null value, which is why GetCompanyName
        ''' tests both.
        ''' </summary>
        Protected Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Dim cmd As Global.System.Data.OleDb.OleDbCommand = Me.NewCommand(sql, values)
            Dim previousConnectionState As Global.System.Data.ConnectionState = cmd.Connection.State
            If ((cmd.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then cmd.Connection.Open()
            Try
                Return cmd.ExecuteScalar()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then cmd.Connection.Close()
            End Try
        End Function

        '''<summary>Saves the changed rows of a table keyed by one column, with the table's own column names.</summary>
        Protected Function UpdateTable(ByVal dataTable As Global.System.Data.DataTable, ByVal tableName As String, ByVal key As String) As Integer
            ' Takes every column except the key and computed (Expression) columns, in table order.
            ' Each name becomes one SET assignment. For example, columns EntityID, A, B with key
            ' EntityID give "UPDATE t SET A = ?, B = ? WHERE (EntityID = ?)".
            Dim names() As String = (From c As Global.System.Data.DataColumn In dataTable.Columns Where c.ColumnName <> key AndAlso c.Expression = "" Select c.ColumnName).ToArray
            Dim da As New Global.System.Data.OleDb.OleDbDataAdapter()
            da.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand("UPDATE " & tableName & " SET " & String.Join(", ", names.Select(Function(n) n & " = ?")) & " WHERE (" & key & " = ?)", Me.Connection)
            ' Parameters are added in the same order as the SET list, so positional binding lines
            ' up. Each one reads its value from the row's column of the same name.
            For Each n As String In names
                da.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(n, Nothing) With {.SourceColumn = n})
            Next
            ' The key parameter is added last to match the WHERE marker. It reads the Original
            ' version, so a row whose key was edited still finds its stored record.
            da.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_" & key, Nothing) With {.SourceColumn = key, .SourceVersion = Global.System.Data.DataRowVersion.Original})
            Return da.Update(dataTable)
        End Function
    End Class

    '''<summary>tblForms: the entity's 480.6B.1 (one row of tblF4806B1 per entity).</summary>
    Public Class tblFormsTableAdapter
        Inherits QueryTableAdapter

        Public Overloads Function Fill(ByVal dataTable As dsClientData.tblFormsDataTable, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT EntityID, F4806B1ID FROM tblF4806B1 WHERE (EntityID = ?)", EntityID)
        End Function

        Public Function InsertForm(ByVal EntityID As Integer) As Integer
            ' Inserts a row that sets only EntityID. Any other column of tblF4806B1 takes the
            ' database's default.
            Return Me.Execute("INSERT INTO tblF4806B1 (EntityID) VALUES (?)", EntityID)
        End Function

        Public Function DeleteForm(ByVal EntityID As Integer) As Integer
            Return Me.Execute("DELETE FROM tblF4806B1 WHERE (EntityID = ?)", EntityID)
        End Function

        Public Function FormCount(ByVal EntityID As Integer) As Integer
            ' COUNT(*) always returns one row, so Scalar never yields Nothing here. An entity with
            ' no form gives 0.
            Return CInt(Me.Scalar("SELECT COUNT(*) FROM tblF4806B1 WHERE (EntityID = ?)", EntityID))
        End Function
    End Class

    '''<summary>tblBasicInfo: the company's address, municipality and industrial code the form shows and saves.</summary>
    Public Class tblBasicInfoTableAdapter
        Inherits QueryTableAdapter

        Public Overloads Function Fill(ByVal dataTable As dsClientData.tblBasicInfoDataTable, ByVal EntityID As Integer) As Integer
            ' Builds the column list from the DataTable's own columns. The dataset schema and the
            ' tblBasicInfo column names must therefore match, or the query fails.
            Dim names = From c As Global.System.Data.DataColumn In dataTable.Columns Select c.ColumnName
            Return Me.FillBy(dataTable, "SELECT " & String.Join(", ", names) & " FROM tblBasicInfo WHERE (EntityID = ?)", EntityID)
        End Function

        Public Overloads Function Update(ByVal dataTable As dsClientData.tblBasicInfoDataTable) As Integer
            Return Me.UpdateTable(dataTable, "tblBasicInfo", "EntityID")
        End Function

        Public Function GetCompanyName(ByVal EntityID As Integer) As String
            Dim v As Object = Me.Scalar("SELECT CompanyName FROM tblBasicInfo WHERE (EntityID = ?)", EntityID)
            ' Returns Nothing both when no row matches and when CompanyName is null.
            If v Is Nothing OrElse v Is Global.System.DBNull.Value Then Return Nothing
            Return CStr(v)
        End Function
    End Class

    '''<summary>tblElectronicFilingLog: one row per electronic file made.</summary>
    Public Class tblElectronicFilingLogTableAdapter
        Inherits QueryTableAdapter

        Public Function Insert(ByVal EntityID As Integer, ByVal TotalCount As Integer, ByVal TotalBilled As Decimal, ByVal TotalWithheld As Decimal, ByVal EFDate As Date, ByVal EFTime As Date, ByVal EFBy As Integer, ByVal EFForm As String) As Integer
            ' Values bind positionally, so they follow the column list exactly. EFDate and EFTime
            ' are separate parameters.
            Return Me.Execute("INSERT INTO tblElectronicFilingLog (EntityID, TotalCount, TotalBilled, TotalWithheld, EFDate, EFTime, EFBy, EFForm) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", _
                EntityID, TotalCount, TotalBilled, TotalWithheld, EFDate, EFTime, EFBy, EFForm)
        End Function
    End Class

    '''<summary>
    '''The e-file counts and dates the IEL print compares: the entity's 480.6B forms (All), those
    '''e-filed (EF), their corrections (c), and the latest e-file dates.
    '''</summary>
    Public Class tblF4806XAllTableAdapter
        Inherits QueryTableAdapter
        ''' <summary>
        ''' Printpdf passes the Integer 3 for the String type, and Option Strict Off converts it to
        ''' "3". COUNT(*) always returns one row, so its Rows.Count check always passes.
        ''' </summary>
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal EntityID As Integer, ByVal F4806XType As String) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS TotalCount FROM tblF4806X WHERE (EntityID = ?) AND (F4806XType = ?)", EntityID, F4806XType)
        End Function
    End Class
    Public Class tblF4806XEFTableAdapter
        Inherits QueryTableAdapter
        ''' <summary>
        ''' The type comes before EntityID here, which is the reverse of tblF4806XAll, because it
        ''' follows this query's ? order. Printpdf calls it as Fill(table, 3, EntityID) to match.
        ''' </summary>
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal F4806XType As String, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS EFCount FROM tblF4806X WHERE (F4806XType = ?) AND (EntityID = ?) AND (EFiled = True)", F4806XType, EntityID)
        End Function
    End Class
    Public Class tblF4806XcAllTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal F4806XType As String) As Integer
            ' No entity filter: this counts rows of the given type across all of tblF4806XC. The
            ' same holds for the EF query below.
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS TotalCount FROM tblF4806XC WHERE (F4806XType = ?)", F4806XType)
        End Function
    End Class
    Public Class tblF4806XcEFTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal F4806XType As String) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS EFCount FROM tblF4806XC WHERE (F4806XType = ?) AND (EFiled = True)", F4806XType)
        End Function
    End Class
    Public Class tblF4806BEFDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            ' The type is fixed to '3' and no entity filter applies. MAX always returns one row,
            ' holding DBNull when nothing matches. Printpdf's CDate then throws, and its Catch
            ' keeps the 1/1/1900 default.
            Return Me.FillBy(dataTable, "SELECT MAX(EFiledDate) AS EFDate FROM tblF4806X WHERE (F4806XType = '3') AND (EFiled = True)")
        End Function
    End Class
    Public Class tblF4806BCEFDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            ' Gives tblF4806XC the same one-row MAX result, which Printpdf compares against the
            ' tblF4806X date to pick the later one.
            Return Me.FillBy(dataTable, "SELECT MAX(EFiledDate) AS EFDate FROM tblF4806XC WHERE (F4806XType = '3') AND (EFiled = True)")
        End Function
    End Class

End Namespace
