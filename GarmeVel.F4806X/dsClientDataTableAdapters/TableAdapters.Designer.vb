Namespace dsClientDataTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblF4806XTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF4806X"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblF4806X", Me.Connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = builder.GetInsertCommand
            Me._adapter.UpdateCommand = builder.GetUpdateCommand
            Me._adapter.DeleteCommand = builder.GetDeleteCommand
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(10) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT F4806XID FROM tblF4806X WHERE F4806XType = ? AND PayeeID = ? AND BanckAccountID = ? AND F4806XID <> ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BanckAccountID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("DELETE FROM tblF4806X WHERE F4806XID = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblF4806X WHERE EntityID = ? AND (COALESCE(F4806Paid01,0) + COALESCE(F4806Paid02,0) + COALESCE(F4806Paid03,0) + COALESCE(F4806Paid04,0) + COALESCE(F4806Paid05,0) + COALESCE(F4806Paid06,0) + COALESCE(F4806Paid07,0) + COALESCE(F4806Paid08,0) + COALESCE(F4806Paid09,0) + COALESCE(F4806Paid10,0) + COALESCE(F4806Paid11,0) + COALESCE(F4806With01,0) + COALESCE(F4806With02,0) + COALESCE(F4806With03,0) + COALESCE(F4806With04,0) + COALESCE(F4806With05,0) + COALESCE(F4806With06,0) + COALESCE(F4806With07,0) + COALESCE(F4806With08,0) + COALESCE(F4806With09,0) + COALESCE(F4806With10,0) + COALESCE(F4806With11,0)) = 0", Me.Connection)
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblF4806X WHERE F4806XID = ?", Me.Connection)
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand("SELECT COUNT(*) FROM tblF4806X WHERE EntityID = ?", Me.Connection)
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand("SELECT F4806XID FROM tblF4806X WHERE F4806XType = ? AND PayeeID = ? AND BanckAccountID = ?", Me.Connection)
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BanckAccountID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand("SELECT PayeeID FROM tblF4806X WHERE F4806XID = ?", Me.Connection)
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand("UPDATE tblF4806X SET ControlNumber = '' WHERE F4806XType = ? AND EntityID = ?", Me.Connection)
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand("UPDATE tblF4806X SET EFiled = True, EfiledDate = ? WHERE EntityID = ? AND F4806XType = ?", Me.Connection)
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EfiledDate", Global.System.Data.OleDb.OleDbType.[Date]))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand("UPDATE tblF4806XC SET EFiled = True, EFiledDate = ? WHERE F4806XType = ?", Me.Connection)
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EFiledDate", Global.System.Data.OleDb.OleDbType.[Date]))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO tblF4806X (EntityID, F4806XType, PayeeID, F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806Paid10, F4806Paid11, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, F4806With10, F4806With11, F4806DLine8A, F4806DLine8B, F4806DLine8C, F4806DLine8D, F4806DLine9A, F4806DLine9B, F4806DLine9C, F4806DLine9D, BanckAccountID, ControlNumber, EFiled, EfiledDate, F4806XAmended, F4806XDuplicate, ImportID, AmendedDate, BankAnswer) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid01", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid02", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid03", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid04", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid05", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid06", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid07", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid08", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid09", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid10", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid11", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With01", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With02", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With03", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With04", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With05", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With06", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With07", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With08", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With09", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With10", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With11", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine8A", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine8B", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine8C", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine8D", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine9A", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine9B", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine9C", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine9D", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BanckAccountID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ControlNumber", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EFiled", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EfiledDate", Global.System.Data.OleDb.OleDbType.[Date]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XAmended", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XDuplicate", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AmendedDate", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BankAnswer", Global.System.Data.OleDb.OleDbType.[Boolean]))
        End Sub

        Public Overloads Overridable Function CheckIfFormExists(ByVal F4806XType As String, ByVal PayeeID As Integer, ByVal BanckAccountID As Integer, ByVal F4806XID As Integer) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(F4806XType)
            command.Parameters(1).Value = Me.ParamValue(PayeeID)
            command.Parameters(2).Value = Me.ParamValue(BanckAccountID)
            command.Parameters(3).Value = Me.ParamValue(F4806XID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function DeleteForm(ByVal F4806XID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(F4806XID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function FillBlanks(ByVal dataTable As dsClientData.tblF4806XDataTable, ByVal EntityID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function FillByFormID(ByVal dataTable As dsClientData.tblF4806XDataTable, ByVal F4806XID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = Me.ParamValue(F4806XID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function FormCount(ByVal EntityID As Integer) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function GetF4806XID(ByVal F4806XType As String, ByVal PayeeID As Integer, ByVal BanckAccountID As Integer) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = Me.ParamValue(F4806XType)
            command.Parameters(1).Value = Me.ParamValue(PayeeID)
            command.Parameters(2).Value = Me.ParamValue(BanckAccountID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function GetPayeeIDByForm(ByVal F4806XID As Integer) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = Me.ParamValue(F4806XID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function ResetControlNumbers(ByVal F4806XType As String, ByVal EntityID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(7)
            command.Parameters(0).Value = Me.ParamValue(F4806XType)
            command.Parameters(1).Value = Me.ParamValue(EntityID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function UpdateEfiledtoTrueState(ByVal EfiledDate As Date, ByVal EntityID As Integer, ByVal F4806XType As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(8)
            command.Parameters(0).Value = Me.ParamValue(EfiledDate)
            command.Parameters(1).Value = Me.ParamValue(EntityID)
            command.Parameters(2).Value = Me.ParamValue(F4806XType)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function UpdateEFiledCorrToTrueState(ByVal EFiledDate As Date, ByVal F4806XType As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(9)
            command.Parameters(0).Value = Me.ParamValue(EFiledDate)
            command.Parameters(1).Value = Me.ParamValue(F4806XType)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Insert(ByVal EntityID As Integer, ByVal F4806XType As String, ByVal PayeeID As Integer, ByVal F4806Paid01 As Decimal, ByVal F4806Paid02 As Decimal, ByVal F4806Paid03 As Decimal, ByVal F4806Paid04 As Decimal, ByVal F4806Paid05 As Decimal, ByVal F4806Paid06 As Decimal, ByVal F4806Paid07 As Decimal, ByVal F4806Paid08 As Decimal, ByVal F4806Paid09 As Decimal, ByVal F4806Paid10 As Decimal, ByVal F4806Paid11 As Decimal, ByVal F4806With01 As Decimal, ByVal F4806With02 As Decimal, ByVal F4806With03 As Decimal, ByVal F4806With04 As Decimal, ByVal F4806With05 As Decimal, ByVal F4806With06 As Decimal, ByVal F4806With07 As Decimal, ByVal F4806With08 As Decimal, ByVal F4806With09 As Decimal, ByVal F4806With10 As Decimal, ByVal F4806With11 As Decimal, ByVal F4806DLine8A As Boolean, ByVal F4806DLine8B As Boolean, ByVal F4806DLine8C As Boolean, ByVal F4806DLine8D As Boolean, ByVal F4806DLine9A As Boolean, ByVal F4806DLine9B As Boolean, ByVal F4806DLine9C As Boolean, ByVal F4806DLine9D As Boolean, ByVal BanckAccountID As Integer, ByVal ControlNumber As String, ByVal EFiled As Boolean, ByVal EfiledDate As Date, ByVal F4806XAmended As Boolean, ByVal F4806XDuplicate As Boolean, ByVal ImportID As Integer, ByVal AmendedDate As String, ByVal BankAnswer As Boolean) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(10)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            command.Parameters(1).Value = Me.ParamValue(F4806XType)
            command.Parameters(2).Value = Me.ParamValue(PayeeID)
            command.Parameters(3).Value = Me.ParamValue(F4806Paid01)
            command.Parameters(4).Value = Me.ParamValue(F4806Paid02)
            command.Parameters(5).Value = Me.ParamValue(F4806Paid03)
            command.Parameters(6).Value = Me.ParamValue(F4806Paid04)
            command.Parameters(7).Value = Me.ParamValue(F4806Paid05)
            command.Parameters(8).Value = Me.ParamValue(F4806Paid06)
            command.Parameters(9).Value = Me.ParamValue(F4806Paid07)
            command.Parameters(10).Value = Me.ParamValue(F4806Paid08)
            command.Parameters(11).Value = Me.ParamValue(F4806Paid09)
            command.Parameters(12).Value = Me.ParamValue(F4806Paid10)
            command.Parameters(13).Value = Me.ParamValue(F4806Paid11)
            command.Parameters(14).Value = Me.ParamValue(F4806With01)
            command.Parameters(15).Value = Me.ParamValue(F4806With02)
            command.Parameters(16).Value = Me.ParamValue(F4806With03)
            command.Parameters(17).Value = Me.ParamValue(F4806With04)
            command.Parameters(18).Value = Me.ParamValue(F4806With05)
            command.Parameters(19).Value = Me.ParamValue(F4806With06)
            command.Parameters(20).Value = Me.ParamValue(F4806With07)
            command.Parameters(21).Value = Me.ParamValue(F4806With08)
            command.Parameters(22).Value = Me.ParamValue(F4806With09)
            command.Parameters(23).Value = Me.ParamValue(F4806With10)
            command.Parameters(24).Value = Me.ParamValue(F4806With11)
            command.Parameters(25).Value = Me.ParamValue(F4806DLine8A)
            command.Parameters(26).Value = Me.ParamValue(F4806DLine8B)
            command.Parameters(27).Value = Me.ParamValue(F4806DLine8C)
            command.Parameters(28).Value = Me.ParamValue(F4806DLine8D)
            command.Parameters(29).Value = Me.ParamValue(F4806DLine9A)
            command.Parameters(30).Value = Me.ParamValue(F4806DLine9B)
            command.Parameters(31).Value = Me.ParamValue(F4806DLine9C)
            command.Parameters(32).Value = Me.ParamValue(F4806DLine9D)
            command.Parameters(33).Value = Me.ParamValue(BanckAccountID)
            command.Parameters(34).Value = Me.ParamValue(ControlNumber)
            command.Parameters(35).Value = Me.ParamValue(EFiled)
            command.Parameters(36).Value = Me.ParamValue(EfiledDate)
            command.Parameters(37).Value = Me.ParamValue(F4806XAmended)
            command.Parameters(38).Value = Me.ParamValue(F4806XDuplicate)
            command.Parameters(39).Value = Me.ParamValue(ImportID)
            command.Parameters(40).Value = Me.ParamValue(AmendedDate)
            command.Parameters(41).Value = Me.ParamValue(BankAnswer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblF4806XDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblF4806XCTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF4806XC"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblF4806XC", Me.Connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = builder.GetInsertCommand
            ' Updates and deletes go by the key: the command builder typed this table's text columns as amounts.
            Dim cols = (From c As Global.System.Data.DataColumn In New Global.GarmeVel.dsClientData.tblF4806XCDataTable().Columns Where c.ColumnName <> "F4806XcID").ToList()
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand("UPDATE tblF4806XC SET " & String.Join(", ", cols.Select(Function(c) c.ColumnName & " = ?")) & " WHERE F4806XcID = ?", Me.Connection)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand("DELETE FROM tblF4806XC WHERE F4806XcID = ?", Me.Connection)
            For Each c In cols
                Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(c.ColumnName, If(c.DataType Is GetType(Decimal), Global.System.Data.OleDb.OleDbType.Currency, If(c.DataType Is GetType(Boolean), Global.System.Data.OleDb.OleDbType.[Boolean], If(c.DataType Is GetType(Date), Global.System.Data.OleDb.OleDbType.[Date], If(c.DataType Is GetType(Integer), Global.System.Data.OleDb.OleDbType.[Integer], Global.System.Data.OleDb.OleDbType.VarWChar))))) With {.SourceColumn = c.ColumnName})
            Next
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XcID", Global.System.Data.OleDb.OleDbType.[Integer]) With {.SourceColumn = "F4806XcID", .SourceVersion = Global.System.Data.DataRowVersion.Original})
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XcID", Global.System.Data.OleDb.OleDbType.[Integer]) With {.SourceColumn = "F4806XcID", .SourceVersion = Global.System.Data.DataRowVersion.Original})
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblF4806XC WHERE F4806XcID = ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XcID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("DELETE FROM tblF4806XC WHERE F4806XcID = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XcID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand("SELECT COUNT(*) FROM tblF4806XC INNER JOIN tblF4806X ON tblF4806XC.F4806XID = tblF4806X.F4806XID WHERE tblF4806XC.F4806XType = ? AND tblF4806X.EntityID = ?", Me.Connection)
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO tblF4806XC (F4806XID, F4806XType, PayeeID, Name, SocialSecurityNo, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, BankAcctNumber, F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806Paid10, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, F4806With10, ControlNumber, TypeOfBusiness, F4806DLine9D, F4806DLine9C, F4806DLine9B, F4806DLine9A, F4806DLine8D, F4806DLine8C, F4806DLine8B, F4806DLine8A, F4806Paid11, F4806With11, AmendedDate, EFiled) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, 0)", Me.Connection)
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Name", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SocialSecurityNo", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeAddress1", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeAddress2", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeCity", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeState", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeZip", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BankAcctNumber", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid01", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid02", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid03", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid04", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid05", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid06", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid07", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid08", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid09", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid10", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With01", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With02", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With03", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With04", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With05", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With06", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With07", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With08", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With09", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With10", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ControlNumber", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TypeOfBusiness", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine9D", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine9C", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine9B", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine9A", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine8D", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine8C", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine8B", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806DLine8A", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806Paid11", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806With11", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AmendedDate", Global.System.Data.OleDb.OleDbType.VarWChar))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4806XCDataTable, ByVal F4806XcID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(F4806XcID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Delete(ByVal F4806XcID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(F4806XcID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function GetAmendedCount(ByVal F4806XType As String, ByVal EntityID As Integer) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = Me.ParamValue(F4806XType)
            command.Parameters(1).Value = Me.ParamValue(EntityID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Insert4806Xc(ByVal F4806XID As Integer, ByVal F4806XType As String, ByVal PayeeID As Integer, ByVal Name As String, ByVal SocialSecurityNo As String, ByVal PayeeAddress1 As String, ByVal PayeeAddress2 As String, ByVal PayeeCity As String, ByVal PayeeState As String, ByVal PayeeZip As String, ByVal BankAcctNumber As String, ByVal F4806Paid01 As Decimal, ByVal F4806Paid02 As Decimal, ByVal F4806Paid03 As Decimal, ByVal F4806Paid04 As Decimal, ByVal F4806Paid05 As Decimal, ByVal F4806Paid06 As Decimal, ByVal F4806Paid07 As Decimal, ByVal F4806Paid08 As Decimal, ByVal F4806Paid09 As Decimal, ByVal F4806Paid10 As Decimal, ByVal F4806With01 As Decimal, ByVal F4806With02 As Decimal, ByVal F4806With03 As Decimal, ByVal F4806With04 As Decimal, ByVal F4806With05 As Decimal, ByVal F4806With06 As Decimal, ByVal F4806With07 As Decimal, ByVal F4806With08 As Decimal, ByVal F4806With09 As Decimal, ByVal F4806With10 As Decimal, ByVal ControlNumber As String, ByVal TypeOfBusiness As Integer, ByVal F4806DLine9D As Boolean, ByVal F4806DLine9C As Boolean, ByVal F4806DLine9B As Boolean, ByVal F4806DLine9A As Boolean, ByVal F4806DLine8D As Boolean, ByVal F4806DLine8C As Boolean, ByVal F4806DLine8B As Boolean, ByVal F4806DLine8A As Boolean, ByVal F4806Paid11 As Decimal, ByVal F4806With11 As Decimal, ByVal AmendedDate As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = Me.ParamValue(F4806XID)
            command.Parameters(1).Value = Me.ParamValue(F4806XType)
            command.Parameters(2).Value = Me.ParamValue(PayeeID)
            command.Parameters(3).Value = Me.ParamValue(Name)
            command.Parameters(4).Value = Me.ParamValue(SocialSecurityNo)
            command.Parameters(5).Value = Me.ParamValue(PayeeAddress1)
            command.Parameters(6).Value = Me.ParamValue(PayeeAddress2)
            command.Parameters(7).Value = Me.ParamValue(PayeeCity)
            command.Parameters(8).Value = Me.ParamValue(PayeeState)
            command.Parameters(9).Value = Me.ParamValue(PayeeZip)
            command.Parameters(10).Value = Me.ParamValue(BankAcctNumber)
            command.Parameters(11).Value = Me.ParamValue(F4806Paid01)
            command.Parameters(12).Value = Me.ParamValue(F4806Paid02)
            command.Parameters(13).Value = Me.ParamValue(F4806Paid03)
            command.Parameters(14).Value = Me.ParamValue(F4806Paid04)
            command.Parameters(15).Value = Me.ParamValue(F4806Paid05)
            command.Parameters(16).Value = Me.ParamValue(F4806Paid06)
            command.Parameters(17).Value = Me.ParamValue(F4806Paid07)
            command.Parameters(18).Value = Me.ParamValue(F4806Paid08)
            command.Parameters(19).Value = Me.ParamValue(F4806Paid09)
            command.Parameters(20).Value = Me.ParamValue(F4806Paid10)
            command.Parameters(21).Value = Me.ParamValue(F4806With01)
            command.Parameters(22).Value = Me.ParamValue(F4806With02)
            command.Parameters(23).Value = Me.ParamValue(F4806With03)
            command.Parameters(24).Value = Me.ParamValue(F4806With04)
            command.Parameters(25).Value = Me.ParamValue(F4806With05)
            command.Parameters(26).Value = Me.ParamValue(F4806With06)
            command.Parameters(27).Value = Me.ParamValue(F4806With07)
            command.Parameters(28).Value = Me.ParamValue(F4806With08)
            command.Parameters(29).Value = Me.ParamValue(F4806With09)
            command.Parameters(30).Value = Me.ParamValue(F4806With10)
            command.Parameters(31).Value = Me.ParamValue(ControlNumber)
            command.Parameters(32).Value = Me.ParamValue(TypeOfBusiness)
            command.Parameters(33).Value = Me.ParamValue(F4806DLine9D)
            command.Parameters(34).Value = Me.ParamValue(F4806DLine9C)
            command.Parameters(35).Value = Me.ParamValue(F4806DLine9B)
            command.Parameters(36).Value = Me.ParamValue(F4806DLine9A)
            command.Parameters(37).Value = Me.ParamValue(F4806DLine8D)
            command.Parameters(38).Value = Me.ParamValue(F4806DLine8C)
            command.Parameters(39).Value = Me.ParamValue(F4806DLine8B)
            command.Parameters(40).Value = Me.ParamValue(F4806DLine8A)
            command.Parameters(41).Value = Me.ParamValue(F4806Paid11)
            command.Parameters(42).Value = Me.ParamValue(F4806With11)
            command.Parameters(43).Value = Me.ParamValue(AmendedDate)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblF4806XCDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblPayeesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblPayees"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblPayees", Me.Connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = builder.GetInsertCommand
            Me._adapter.UpdateCommand = builder.GetUpdateCommand
            Me._adapter.DeleteCommand = builder.GetDeleteCommand
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblPayees WHERE PayeeID = ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblPayees WHERE EntityID = ? ORDER BY Name", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand("SELECT PayeeID FROM tblPayees WHERE EntityID = ? AND SocialSecurityNo = ?", Me.Connection)
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SocialSecurityNo", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand("SELECT Engaged FROM tblPayees WHERE PayeeID = ?", Me.Connection)
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            ' The two SSN checks count the other payees with the number, grouped so that none gives no row: the callers read Nothing as no duplicate.
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand("SELECT COUNT(*) FROM tblPayees WHERE SocialSecurityNo = ? AND PayeeID <> ? AND EntityID = ? GROUP BY SocialSecurityNo", Me.Connection)
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SocialSecurityNo", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand("SELECT COUNT(*) FROM tblPayees INNER JOIN tblF4806X ON tblPayees.PayeeID = tblF4806X.PayeeID WHERE tblPayees.SocialSecurityNo = ? AND tblPayees.PayeeID <> ? AND tblPayees.EntityID = ? AND tblF4806X.F4806XID <> ? GROUP BY tblPayees.SocialSecurityNo", Me.Connection)
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SocialSecurityNo", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO tblPayees (EntityID, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, PayeePhone, TypeOfBusiness, TypeOfWithholding, TypeOfEntity, Engaged, Residency, Citizenship, PayeeActive, ImportID, CreatedDateTime) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Name", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SocialSecurityNo", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeCode", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeAddress1", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeAddress2", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeCity", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeState", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeZip", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeePhone", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TypeOfBusiness", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TypeOfWithholding", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TypeOfEntity", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Engaged", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Residency", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Citizenship", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeActive", Global.System.Data.OleDb.OleDbType.[Boolean]))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CreatedDateTime", Global.System.Data.OleDb.OleDbType.[Date]))
        End Sub

        Public Overloads Overridable Function FillBy(ByVal dataTable As dsClientData.tblPayeesDataTable, ByVal PayeeID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(PayeeID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function FillByEntity(ByVal dataTable As dsClientData.tblPayeesDataTable, ByVal EntityID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetPayeeID(ByVal EntityID As Integer, ByVal SocialSecurityNo As String) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            command.Parameters(1).Value = Me.ParamValue(SocialSecurityNo)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function GetEngagedStatus(ByVal PayeeID As Integer) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = Me.ParamValue(PayeeID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function CheckIfSSNExists(ByVal SocialSecurityNo As String, ByVal PayeeID As Integer, ByVal EntityID As Integer) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = Me.ParamValue(SocialSecurityNo)
            command.Parameters(1).Value = Me.ParamValue(PayeeID)
            command.Parameters(2).Value = Me.ParamValue(EntityID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return New Global.System.Nullable(Of Integer)()
                End If
                Return New Global.System.Nullable(Of Integer)(CType(returnValue, Integer))
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function CheckIfSSNExistsExcludeID(ByVal SocialSecurityNo As String, ByVal PayeeID As Integer, ByVal EntityID As Integer, ByVal F4806XID As Integer) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = Me.ParamValue(SocialSecurityNo)
            command.Parameters(1).Value = Me.ParamValue(PayeeID)
            command.Parameters(2).Value = Me.ParamValue(EntityID)
            command.Parameters(3).Value = Me.ParamValue(F4806XID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return New Global.System.Nullable(Of Integer)()
                End If
                Return New Global.System.Nullable(Of Integer)(CType(returnValue, Integer))
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Insert(ByVal EntityID As Integer, ByVal Name As String, ByVal SocialSecurityNo As String, ByVal PayeeCode As String, ByVal PayeeAddress1 As String, ByVal PayeeAddress2 As String, ByVal PayeeCity As String, ByVal PayeeState As String, ByVal PayeeZip As String, ByVal PayeePhone As String, ByVal TypeOfBusiness As Integer, ByVal TypeOfWithholding As Integer, ByVal TypeOfEntity As Integer, ByVal Engaged As Boolean, ByVal Residency As Integer, ByVal Citizenship As Integer, ByVal PayeeActive As Boolean, ByVal ImportID As Integer, ByVal CreatedDateTime As Date) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            command.Parameters(1).Value = Me.ParamValue(Name)
            command.Parameters(2).Value = Me.ParamValue(SocialSecurityNo)
            command.Parameters(3).Value = Me.ParamValue(PayeeCode)
            command.Parameters(4).Value = Me.ParamValue(PayeeAddress1)
            command.Parameters(5).Value = Me.ParamValue(PayeeAddress2)
            command.Parameters(6).Value = Me.ParamValue(PayeeCity)
            command.Parameters(7).Value = Me.ParamValue(PayeeState)
            command.Parameters(8).Value = Me.ParamValue(PayeeZip)
            command.Parameters(9).Value = Me.ParamValue(PayeePhone)
            command.Parameters(10).Value = Me.ParamValue(TypeOfBusiness)
            command.Parameters(11).Value = Me.ParamValue(TypeOfWithholding)
            command.Parameters(12).Value = Me.ParamValue(TypeOfEntity)
            command.Parameters(13).Value = Me.ParamValue(Engaged)
            command.Parameters(14).Value = Me.ParamValue(Residency)
            command.Parameters(15).Value = Me.ParamValue(Citizenship)
            command.Parameters(16).Value = Me.ParamValue(PayeeActive)
            command.Parameters(17).Value = Me.ParamValue(ImportID)
            command.Parameters(18).Value = Me.ParamValue(CreatedDateTime)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblPayeesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblPayeesAcctsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblPayeesAccts"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblPayeesAccts", Me.Connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = builder.GetInsertCommand
            Me._adapter.UpdateCommand = builder.GetUpdateCommand
            Me._adapter.DeleteCommand = builder.GetDeleteCommand
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblPayeesAccts WHERE PayeeID = ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("SELECT AcctID FROM tblPayeesAccts WHERE PayeeID = ? AND AcctNumber = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AcctNumber", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO tblPayeesAccts (PayeeID, AcctNumber, AcctDesc) VALUES (?, ?, ?)", Me.Connection)
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayeeID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AcctNumber", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AcctDesc", Global.System.Data.OleDb.OleDbType.VarWChar))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblPayeesAcctsDataTable, ByVal PayeeID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(PayeeID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetAccntId(ByVal PayeeID As Integer, ByVal AcctNumber As String) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(PayeeID)
            command.Parameters(1).Value = Me.ParamValue(AcctNumber)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Insert(ByVal PayeeID As Integer, ByVal AcctNumber As String, ByVal AcctDesc As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = Me.ParamValue(PayeeID)
            command.Parameters(1).Value = Me.ParamValue(AcctNumber)
            command.Parameters(2).Value = Me.ParamValue(AcctDesc)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblPayeesAcctsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblSortSettingsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblSortSettings"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblSortSettings", Me.Connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = builder.GetInsertCommand
            Me._adapter.UpdateCommand = builder.GetUpdateCommand
            Me._adapter.DeleteCommand = builder.GetDeleteCommand
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblSortSettings WHERE TableName = ? ORDER BY SortOrder", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TableName", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("DELETE FROM tblSortSettings WHERE TableName = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TableName", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO tblSortSettings (TableName, FieldName, SortOrder) VALUES (?, ?, ?)", Me.Connection)
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TableName", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FieldName", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SortOrder", Global.System.Data.OleDb.OleDbType.[Integer]))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblSortSettingsDataTable, ByVal TableName As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(TableName)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function DeletebyTableName(ByVal TableName As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(TableName)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Insert1(ByVal TableName As String, ByVal FieldName As String, ByVal SortOrder As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = Me.ParamValue(TableName)
            command.Parameters(1).Value = Me.ParamValue(FieldName)
            command.Parameters(2).Value = Me.ParamValue(SortOrder)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblSortSettingsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblF4806XGridViewTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF4806XGridView"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT x.F4806XID, p.Name, p.SocialSecurityNo, p.PayeeCode, x.F4806XType, x.ControlNumber, a.AcctNumber, a.AcctDesc, x.EFiled, 1 AS OrigAmend, NULL AS Amended FROM (tblF4806X x INNER JOIN tblPayees p ON x.PayeeID = p.PayeeID) LEFT JOIN tblPayeesAccts a ON x.BanckAccountID = a.AcctID WHERE x.EntityID = ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("SELECT c.F4806XcID AS F4806XID, c.Name, c.SocialSecurityNo, c.PayeeCode, c.F4806XType, c.ControlNumber, c.BankAcctNumber AS AcctNumber, '' AS AcctDesc, c.EFiled, 2 AS OrigAmend, c.AmendedDate AS Amended FROM tblF4806XC c INNER JOIN tblF4806X x ON c.F4806XID = x.F4806XID WHERE x.EntityID = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4806XGridViewDataTable, ByVal EntityID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function FillCorr(ByVal dataTable As dsClientData.tblF4806XGridViewDataTable, ByVal EntityID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblBasicInfoTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblBasicInfo"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblBasicInfo WHERE EntityID = ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("SELECT CompanyName FROM tblBasicInfo WHERE EntityID = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblBasicInfoDataTable, ByVal EntityID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetCompanyName(ByVal EntityID As Integer) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblF4806X_rptTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF4806X_rpt"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT b.CompanyName, b.CompanyIDNumber, b.CompanyPostalAddress1, b.CompanyPostalAddress2, b.CompanyPostalCity, b.CompanyPostalState, b.CompanyPostalZip, b.CompanyPhone, b.CompanyTypeofBusiness, b.CompanyTaxYear, b.CompanyBankAcct, b.ContactPerson, b.ContactPhone, b.ContactEmail, b.CompanyPIN, b.CompanyIndustrialCode, p.Name, p.SocialSecurityNo, p.PayeeCode, p.PayeeAddress1, p.PayeeAddress2, p.PayeeCity, p.PayeeState, p.PayeeZip, p.PayeePhone, p.TypeOfBusiness, p.TypeOfWithholding, p.TypeOfEntity, p.Engaged, p.Residency, p.Citizenship, p.PayeeActive, a.AcctNumber, a.AcctDesc, x.* FROM ((tblF4806X x INNER JOIN tblPayees p ON x.PayeeID = p.PayeeID) INNER JOIN tblBasicInfo b ON x.EntityID = b.EntityID) LEFT JOIN tblPayeesAccts a ON x.BanckAccountID = a.AcctID WHERE x.F4806XID = ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("SELECT b.EntityID, b.CompanyName, b.CompanyIDNumber, b.CompanyPostalAddress1, b.CompanyPostalAddress2, b.CompanyPostalCity, b.CompanyPostalState, b.CompanyPostalZip, b.CompanyPhone, b.CompanyTypeofBusiness, b.CompanyTaxYear, b.CompanyBankAcct, b.ContactPerson, b.ContactPhone, b.ContactEmail, b.CompanyPIN, b.CompanyIndustrialCode, c.BankAcctNumber AS AcctNumber, c.*, 1 AS F4806XAmended, 0 AS F4806XDuplicate FROM (tblF4806XC c INNER JOIN tblF4806X x ON c.F4806XID = x.F4806XID) INNER JOIN tblBasicInfo b ON x.EntityID = b.EntityID WHERE c.F4806XcID = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XcID", Global.System.Data.OleDb.OleDbType.[Integer]))
        End Sub

        Public Overloads Overridable Function FillByFormID(ByVal dataTable As dsClientData.tblF4806X_rptDataTable, ByVal F4806XID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(F4806XID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function FillCorrByFormID(ByVal dataTable As dsClientData.tblF4806X_rptDataTable, ByVal F4806XcID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(F4806XcID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblF4806XValidationTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF4806XValidation"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM qryF4806X_ElectronicFiling WHERE EntityID = ? AND F4806XType = ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("SELECT PayeeID FROM tblF4806X WHERE F4806XID = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand("SELECT BanckAccountID FROM tblF4806X WHERE F4806XID = ?", Me.Connection)
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XID", Global.System.Data.OleDb.OleDbType.[Integer]))
        End Sub

        Public Overloads Overridable Function FillAll(ByVal dataTable As dsClientData.tblF4806XValidationDataTable, ByVal EntityID As Integer, ByVal F4806XType As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            command.Parameters(1).Value = Me.ParamValue(F4806XType)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetPayeeID(ByVal F4806XID As Integer) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(F4806XID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function GetBankAccID(ByVal F4806XID As Integer) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = Me.ParamValue(F4806XID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteScalar
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblControlNumbersTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblControlNumbers"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblControlNumbers", Me.Connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = builder.GetInsertCommand
            Me._adapter.UpdateCommand = builder.GetUpdateCommand
            Me._adapter.DeleteCommand = builder.GetDeleteCommand
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblControlNumbers WHERE ControlForm = ? AND EntityID = ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ControlForm", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("UPDATE tblControlNumbers SET ControlMax = ControlFrom WHERE ControlForm = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ControlForm", Global.System.Data.OleDb.OleDbType.VarWChar))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblControlNumbersDataTable, ByVal ControlForm As String, ByVal EntityID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(ControlForm)
            command.Parameters(1).Value = Me.ParamValue(EntityID)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function ResetControlNumbers(ByVal ControlForm As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(ControlForm)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblControlNumbersDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblExportWithAmendedTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblExportWithAmended"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT F4806XType AS TypeOfWithholding, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip AS PayeeZipCode, TypeOfBusiness, F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806Paid10, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, F4806With10, BankAcctNumber AS BankAccountNumber FROM qryF4806X_ElectronicFiling WHERE EntityID = ? AND F4806XType = ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("SELECT F4806XType AS TypeOfWithholding, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip AS PayeeZipCode, TypeOfBusiness, F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806Paid10, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, F4806With10, BankAcctNumber AS BankAccountNumber FROM qryF4806X_Corr WHERE F4806XType = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblExportWithAmendedDataTable, ByVal EntityID As Integer, ByVal F4806XType As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            command.Parameters(1).Value = Me.ParamValue(F4806XType)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function FillAmendedOnly(ByVal dataTable As dsClientData.tblExportWithAmendedDataTable, ByVal F4806XType As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(F4806XType)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblExportF4806XTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblExportF4806X"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT F4806XType AS TypeOfWithholding, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip AS PayeeZipCode, TypeOfBusiness, F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806Paid10, F4806Paid11, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, F4806With10, F4806With11, BankAcctNumber AS BankAccountNumber FROM qryF4806X_NoCorr WHERE EntityID = ? AND F4806XType = ?", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblExportF4806XDataTable, ByVal EntityID As Integer, ByVal F4806XType As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            command.Parameters(1).Value = Me.ParamValue(F4806XType)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblElectronicFilingTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblElectronicFiling"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("SELECT b.*, q.* FROM qryF4806X_ElectronicFiling q INNER JOIN tblBasicInfo b ON q.EntityID = b.EntityID", Me.Connection)
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblElectronicFilingDataTable) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)

            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblElectronicFilingLogTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblElectronicFilingLog"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO tblElectronicFilingLog (EntityID, TotalCount, TotalBilled, TotalWithheld, EFDate, EFTime, EFBy, EFForm) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TotalCount", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TotalBilled", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TotalWithheld", Global.System.Data.OleDb.OleDbType.Currency))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EFDate", Global.System.Data.OleDb.OleDbType.Variant))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EFTime", Global.System.Data.OleDb.OleDbType.Variant))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EFBy", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EFForm", Global.System.Data.OleDb.OleDbType.VarWChar))
        End Sub

        Public Overloads Overridable Function Insert(ByVal EntityID As Integer, ByVal TotalCount As Integer, ByVal TotalBilled As Decimal, ByVal TotalWithheld As Decimal, ByVal EFDate As Object, ByVal EFTime As Object, ByVal EFBy As Integer, ByVal EFForm As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(EntityID)
            command.Parameters(1).Value = Me.ParamValue(TotalCount)
            command.Parameters(2).Value = Me.ParamValue(TotalBilled)
            command.Parameters(3).Value = Me.ParamValue(TotalWithheld)
            command.Parameters(4).Value = Me.ParamValue(EFDate)
            command.Parameters(5).Value = Me.ParamValue(EFTime)
            command.Parameters(6).Value = Me.ParamValue(EFBy)
            command.Parameters(7).Value = Me.ParamValue(EFForm)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblF4806ACaptionTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF4806ACaption"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblF4806ACaption", Me.Connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = builder.GetInsertCommand
            Me._adapter.UpdateCommand = builder.GetUpdateCommand
            Me._adapter.DeleteCommand = builder.GetDeleteCommand
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(-1) {}
        End Sub

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblF4806ACaptionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblF4806BCaptionTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF4806BCaption"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblF4806BCaption", Me.Connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = builder.GetInsertCommand
            Me._adapter.UpdateCommand = builder.GetUpdateCommand
            Me._adapter.DeleteCommand = builder.GetDeleteCommand
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(-1) {}
        End Sub

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblF4806BCaptionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblF4806CCaptionTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF4806CCaption"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblF4806CCaption", Me.Connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = builder.GetInsertCommand
            Me._adapter.UpdateCommand = builder.GetUpdateCommand
            Me._adapter.DeleteCommand = builder.GetDeleteCommand
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(-1) {}
        End Sub

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblF4806CCaptionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblF4806DCaptionTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF4806DCaption"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblF4806DCaption", Me.Connection)
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            Me._adapter.InsertCommand = builder.GetInsertCommand
            Me._adapter.UpdateCommand = builder.GetUpdateCommand
            Me._adapter.DeleteCommand = builder.GetDeleteCommand
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(-1) {}
        End Sub

        Public Overloads Overridable Function Update(ByVal dataTable As dsClientData.tblF4806DCaptionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class
End Namespace
Namespace dsImportTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblImportLogTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Connection = value
                    i = (i + 1)
                Loop
                Me._adapter = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblImportLog"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO tblImportLog (ImportType, ImportCount, ImportDateTime) VALUES (?, ?, ?)", Me.Connection)
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportCount", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportDateTime", Global.System.Data.OleDb.OleDbType.[Date]))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand("UPDATE tblImportLog SET ImportType = ?, ImportCount = ?, ImportDateTime = ? WHERE ImportID = ?", Me.Connection)
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportCount", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportDateTime", Global.System.Data.OleDb.OleDbType.[Date]))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM tblImportLog WHERE ImportType = ? ORDER BY ImportID", Me.Connection)
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportType", Global.System.Data.OleDb.OleDbType.VarWChar))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand("DELETE FROM tblF4806X WHERE ImportID = ?", Me.Connection)
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand("DELETE FROM tblPayees WHERE ImportID = ? AND PayeeID NOT IN (SELECT PayeeID FROM tblF4806X)", Me.Connection)
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportID", Global.System.Data.OleDb.OleDbType.[Integer]))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand("DELETE FROM tblImportLog WHERE ImportID = ?", Me.Connection)
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportID", Global.System.Data.OleDb.OleDbType.[Integer]))
        End Sub

        Public Overloads Overridable Function Insert(ByVal ImportType As String, ByVal ImportCount As Integer, ByVal ImportDateTime As Date) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = Me.ParamValue(ImportType)
            command.Parameters(1).Value = Me.ParamValue(ImportCount)
            command.Parameters(2).Value = Me.ParamValue(ImportDateTime)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Update(ByVal ImportType As String, ByVal ImportCount As Integer, ByVal ImportDateTime As Date, ByVal ImportID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = Me.ParamValue(ImportType)
            command.Parameters(1).Value = Me.ParamValue(ImportCount)
            command.Parameters(2).Value = Me.ParamValue(ImportDateTime)
            command.Parameters(3).Value = Me.ParamValue(ImportID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsImport.tblImportLogDataTable, ByVal ImportType As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = Me.ParamValue(ImportType)
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function DeleteF4806XBatch(ByVal ImportID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = Me.ParamValue(ImportID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function DeletePayeesBatch(ByVal ImportID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = Me.ParamValue(ImportID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Public Overloads Overridable Function DeleteBatch(ByVal ImportID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = Me.ParamValue(ImportID)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                Dim returnValue As Object = command.ExecuteNonQuery
                If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                    Return Nothing
                End If
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Private Function ParamValue(ByVal value As Object) As Object
            If (value Is Nothing) Then
                Return Global.System.DBNull.Value
            End If
            Return value
        End Function
    End Class
End Namespace
