Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters

    '''<summary>
    '''The connection and command plumbing the adapters below share (as 003's): each command is Jet
    '''SQL with ? parameters, bound in order.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class QueryTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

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

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Protected Function NewCommand(ByVal sql As String, ByVal ParamArray values() As Object) As Global.System.Data.OleDb.OleDbCommand
            Dim cmd As New Global.System.Data.OleDb.OleDbCommand(sql, Me.Connection)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("p" & i, If(values(i) Is Nothing, CObj(Global.System.DBNull.Value), values(i))))
            Next
            Return cmd
        End Function

        Protected Function FillBy(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Dim da As New Global.System.Data.OleDb.OleDbDataAdapter(Me.NewCommand(sql, values))
            Return da.Fill(dataTable)
        End Function

        Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Dim cmd As Global.System.Data.OleDb.OleDbCommand = Me.NewCommand(sql, values)
            Dim previousConnectionState As Global.System.Data.ConnectionState = cmd.Connection.State
            If ((cmd.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then cmd.Connection.Open()
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then cmd.Connection.Close()
            End Try
        End Function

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

        '''<summary>
        '''Writes the table's added, changed and deleted rows: every column of the typed table but the
        '''key, which the database numbers (the editors read it back with SELECT @@IDENTITY).
        '''</summary>
        Protected Function UpdateTable(ByVal dataTable As Global.System.Data.DataTable, ByVal tableName As String, ByVal key As String) As Integer
            Dim da As New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim names() As String = dataTable.Columns.Cast(Of Global.System.Data.DataColumn).Select(Function(c) c.ColumnName).Where(Function(n) n <> key).ToArray
            da.InsertCommand = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO " & tableName & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n) "?")) & ")", Me.Connection)
            da.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand("UPDATE " & tableName & " SET " & String.Join(", ", names.Select(Function(n) n & " = ?")) & " WHERE (" & key & " = ?)", Me.Connection)
            da.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand("DELETE FROM " & tableName & " WHERE (" & key & " = ?)", Me.Connection)
            For Each n As String In names
                da.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(n, Nothing) With {.SourceColumn = n})
                da.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(n, Nothing) With {.SourceColumn = n})
            Next
            da.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_" & key, Nothing) With {.SourceColumn = key, .SourceVersion = Global.System.Data.DataRowVersion.Original})
            da.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_" & key, Nothing) With {.SourceColumn = key, .SourceVersion = Global.System.Data.DataRowVersion.Original})
            ' A Yes/No column is never empty in the company file: an unset flag is written as No.
            For Each row As Global.System.Data.DataRow In dataTable.Rows
                If row.RowState = Global.System.Data.DataRowState.Added OrElse row.RowState = Global.System.Data.DataRowState.Modified Then
                    For Each col As Global.System.Data.DataColumn In dataTable.Columns
                        If col.DataType Is GetType(Boolean) AndAlso row.IsNull(col) AndAlso Not col.ReadOnly Then row(col) = False
                    Next
                End If
            Next
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Connection.State
            If ((Me.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then Me.Connection.Open()
            Try
                Return da.Update(dataTable)
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then Me.Connection.Close()
            End Try
        End Function
    End Class

    '''<summary>tblF4807D: the 480.7D originals.</summary>
    Public Class tblF4807DTableAdapter
        Inherits QueryTableAdapter

        Public Function FillByID(ByVal dataTable As dsClientData.tblF4807DDataTable, ByVal F4807DID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT * FROM tblF4807D WHERE (F4807DID = ?)", F4807DID)
        End Function

        '''<summary>The entity's unfiled forms whose twenty amounts are all zero.</summary>
        Public Function FillBlanks(ByVal dataTable As dsClientData.tblF4807DDataTable, ByVal EntityID As Integer) As Integer
            Dim amounts As String = String.Join(" + ", Enumerable.Range(1, 10).Select(Function(i) String.Format("IFNULL(Line{0:00}Tot, 0) + IFNULL(Line{0:00}Int, 0)", i)))
            Return Me.FillBy(dataTable, "SELECT * FROM tblF4807D WHERE (EntityID = ?) AND (EFiled = 0) AND (" & amounts & " = 0)", EntityID)
        End Function

        Public Overloads Function Update(ByVal dataTable As dsClientData.tblF4807DDataTable) As Integer
            Return Me.UpdateTable(dataTable, "tblF4807D", "F4807DID")
        End Function

        Public Function DeleteForm(ByVal F4807DID As Integer) As Integer
            Return Me.Execute("DELETE FROM tblF4807D WHERE (F4807DID = ?)", F4807DID)
        End Function

        Public Function ResetCNonForm(ByVal EntityID As Integer) As Integer
            Return Me.Execute("UPDATE tblF4807D SET ControlNo = NULL WHERE (EntityID = ?) AND (EFiled = 0)", EntityID)
        End Function

        Public Function UpdateEfiledtoTrueState(ByVal EfiledDate As Date, ByVal EntityID As Integer) As Integer
            Return Me.Execute("UPDATE tblF4807D SET EFiled = -1, EfiledDate = ? WHERE (EntityID = ?) AND (EFiled = 0)", EfiledDate, EntityID)
        End Function

        Public Function UpdateEFileCorrToTrue(ByVal EfiledDate As Date, ByVal EntityID As Integer) As Integer
            Return Me.Execute("UPDATE tblF4807Dc SET EFiled = -1, EfiledDate = ? WHERE (EntityID = ?) AND (EFiled = 0)", EfiledDate, EntityID)
        End Function
    End Class

    '''<summary>tblF4807Dc: the corrections of filed originals (F4807DID), each read and deleted by its own F4807DIDC as the report's FillByIDCorr reads it.</summary>
    Public Class tblF4807DcTableAdapter
        Inherits QueryTableAdapter

        Public Overloads Function Fill(ByVal dataTable As dsClientData.tblF4807DcDataTable, ByVal F4807DIDC As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT * FROM tblF4807Dc WHERE (F4807DIDC = ?)", F4807DIDC)
        End Function

        Public Overloads Function Update(ByVal dataTable As dsClientData.tblF4807DcDataTable) As Integer
            Return Me.UpdateTable(dataTable, "tblF4807Dc", "F4807DIDC")
        End Function

        Public Overloads Function Delete(ByVal F4807DIDC As Integer) As Integer
            Return Me.Execute("DELETE FROM tblF4807Dc WHERE (F4807DIDC = ?)", F4807DIDC)
        End Function

        Public Overloads Function Insert(ByVal F4807DID As Integer, ByVal EntityID As Integer, ByVal Name As String, ByVal SocialSecurityNo As String, ByVal PayeeCode As String, ByVal PayeeAddress1 As String, ByVal PayeeAddress2 As String, ByVal PayeeCity As String, ByVal PayeeState As String, ByVal PayeeZip As String, ByVal TypeOfBusiness As Integer, ByVal PayeeID As Integer, ByVal CustomerNo As String, ByVal Line01Acc As String, ByVal Line01Tot As Decimal, ByVal Line01Int As Decimal, ByVal Line02Acc As String, ByVal Line02Tot As Decimal, ByVal Line02Int As Decimal, ByVal Line03Acc As String, ByVal Line03Tot As Decimal, ByVal Line03Int As Decimal, ByVal Line04Acc As String, ByVal Line04Tot As Decimal, ByVal Line04Int As Decimal, ByVal Line05Acc As String, ByVal Line05Tot As Decimal, ByVal Line05Int As Decimal, ByVal Line06Acc As String, ByVal Line06Tot As Decimal, ByVal Line06Int As Decimal, ByVal Line07Acc As String, ByVal Line07Tot As Decimal, ByVal Line07Int As Decimal, ByVal Line08Acc As String, ByVal Line08Tot As Decimal, ByVal Line08Int As Decimal, ByVal Line09Acc As String, ByVal Line09Tot As Decimal, ByVal Line09Int As Decimal, ByVal Line10Acc As String, ByVal Line10Tot As Decimal, ByVal Line10Int As Decimal, ByVal ControlNo As String, ByVal EFiled As Boolean, ByVal AmendedDate As String) As Integer
            Return Me.Execute("INSERT INTO tblF4807Dc (F4807DID, EntityID, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness, PayeeID, CustomerNo, Line01Acc, Line01Tot, Line01Int, Line02Acc, Line02Tot, Line02Int, Line03Acc, Line03Tot, Line03Int, Line04Acc, Line04Tot, Line04Int, Line05Acc, Line05Tot, Line05Int, Line06Acc, Line06Tot, Line06Int, Line07Acc, Line07Tot, Line07Int, Line08Acc, Line08Tot, Line08Int, Line09Acc, Line09Tot, Line09Int, Line10Acc, Line10Tot, Line10Int, ControlNo, EFiled, AmendedDate) VALUES (" & String.Join(", ", Enumerable.Repeat("?", 46)) & ")", _
                F4807DID, EntityID, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness, PayeeID, CustomerNo, Line01Acc, Line01Tot, Line01Int, Line02Acc, Line02Tot, Line02Int, Line03Acc, Line03Tot, Line03Int, Line04Acc, Line04Tot, Line04Int, Line05Acc, Line05Tot, Line05Int, Line06Acc, Line06Tot, Line06Int, Line07Acc, Line07Tot, Line07Int, Line08Acc, Line08Tot, Line08Int, Line09Acc, Line09Tot, Line09Int, Line10Acc, Line10Tot, Line10Int, ControlNo, EFiled, AmendedDate)
        End Function

        Public Function GetAmendedCount(ByVal EntityID As Integer) As Global.System.Nullable(Of Integer)
            Dim value As Object = Me.Scalar("SELECT COUNT(*) FROM tblF4807Dc WHERE (EntityID = ?)", EntityID)
            If value Is Nothing OrElse value Is Global.System.DBNull.Value Then Return Nothing
            Return CType(value, Integer)
        End Function
    End Class

    '''<summary>tblPayees: the payees, shared with the 480.7C.</summary>
    Public Class tblPayeesTableAdapter
        Inherits QueryTableAdapter

        Public Overloads Function Fill(ByVal dataTable As dsClientData.tblPayeesDataTable, ByVal EntityID As Integer) As Integer
            Return MyBase.FillBy(dataTable, "SELECT * FROM tblPayees WHERE (EntityID = ?) ORDER BY Name", EntityID)
        End Function

        Public Overloads Function FillBy(ByVal dataTable As dsClientData.tblPayeesDataTable, ByVal PayeeID As Integer) As Integer
            Return MyBase.FillBy(dataTable, "SELECT * FROM tblPayees WHERE (PayeeID = ?)", PayeeID)
        End Function

        Public Overloads Function Update(ByVal dataTable As dsClientData.tblPayeesDataTable) As Integer
            Return Me.UpdateTable(dataTable, "tblPayees", "PayeeID")
        End Function

        '''<summary>Whether another payee of the entity has this SSN.</summary>
        Public Function CheckIfSSNExists(ByVal SocialSecurityNo As String, ByVal PayeeID As Integer, ByVal EntityID As Integer) As Boolean
            Return CInt(Me.Scalar("SELECT COUNT(*) FROM tblPayees WHERE (SocialSecurityNo = ?) AND (PayeeID <> ?) AND (EntityID = ?)", SocialSecurityNo, PayeeID, EntityID)) > 0
        End Function

        Public Function GetPayeeID(ByVal EntityID As Integer, ByVal SocialSecurityNo As String) As Integer
            Return CInt(Me.Scalar("SELECT MIN(PayeeID) FROM tblPayees WHERE (EntityID = ?) AND (SocialSecurityNo = ?)", EntityID, SocialSecurityNo))
        End Function
    End Class

    '''<summary>tblF4807DGridView: the list, originals (OrigAmend 1) and corrections (OrigAmend 2).</summary>
    Public Class tblF4807DGridViewTableAdapter
        Inherits QueryTableAdapter

        Public Overloads Function Fill(ByVal dataTable As dsClientData.tblF4807DGridViewDataTable, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT tblPayees.Name, tblPayees.SocialSecurityNo, tblPayees.PayeeCode, tblF4807D.ControlNo, 1 AS OrigAmend, tblF4807D.F4807DID FROM tblF4807D INNER JOIN tblPayees ON tblF4807D.PayeeID = tblPayees.PayeeID WHERE (tblF4807D.EntityID = ?) ORDER BY tblPayees.Name", EntityID)
        End Function

        Public Function FillCorr(ByVal dataTable As dsClientData.tblF4807DGridViewDataTable, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT Name, SocialSecurityNo, PayeeCode, ControlNo, 2 AS OrigAmend, F4807DIDC AS F4807DID FROM tblF4807Dc WHERE (EntityID = ?) ORDER BY Name", EntityID)
        End Function
    End Class

    '''<summary>tblElectronicFiling: the rows of the saved query qryF4807D_ElectronicFiling.</summary>
    Public Class tblElectronicFilingTableAdapter
        Inherits QueryTableAdapter

        Public Overloads Function Fill(ByVal dataTable As dsClientData.tblElectronicFilingDataTable, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT * FROM qryF4807D_ElectronicFiling WHERE (EntityID = ?) ORDER BY SocialSecurityNo", EntityID)
        End Function
    End Class

    '''<summary>tblBasicInfo: the company (the host's table).</summary>
    Public Class tblBasicInfoTableAdapter
        Inherits QueryTableAdapter

        Public Overloads Function Fill(ByVal dataTable As dsClientData.tblBasicInfoDataTable, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT " & String.Join(", ", dataTable.Columns.Cast(Of Global.System.Data.DataColumn).Select(Function(c) c.ColumnName)) & " FROM tblBasicInfo WHERE (EntityID = ?)", EntityID)
        End Function

        Public Function GetCompanyName(ByVal EntityID As Integer) As String
            Return CStr(Me.Scalar("SELECT CompanyName FROM tblBasicInfo WHERE (EntityID = ?)", EntityID))
        End Function
    End Class

    '''<summary>tblControlNumbers: the ranges of control numbers per form.</summary>
    Public Class tblControlNumbersTableAdapter
        Inherits QueryTableAdapter

        Public Overloads Function Fill(ByVal dataTable As dsClientData.tblControlNumbersDataTable, ByVal ControlForm As String, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT ControlFormID, EntityID, ControlFrom, ControlTo, ControlMax, ControlForm FROM tblControlNumbers WHERE (ControlForm = ?) AND (EntityID = ?) ORDER BY ControlFrom", ControlForm, EntityID)
        End Function

        Public Overloads Function Update(ByVal dataTable As dsClientData.tblControlNumbersDataTable) As Integer
            Return Me.UpdateTable(dataTable, "tblControlNumbers", "ControlFormID")
        End Function

        '''<summary>Every range of the form starts over at its first number.</summary>
        Public Function ResetControlNumbers(ByVal ControlForm As String) As Integer
            Return Me.Execute("UPDATE tblControlNumbers SET ControlMax = ControlFrom WHERE (ControlForm = ?)", ControlForm)
        End Function
    End Class

    '''<summary>tblSortSettings: the print order; the editor's manager holds no adapter for it.</summary>
    Public Class tblSortSettingsTableAdapter
        Inherits QueryTableAdapter
    End Class

    '''<summary>
    '''The editor's designer sets these; its saves go through the adapters themselves.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property tblBasicInfoTableAdapter As tblBasicInfoTableAdapter
        Public Property tblControlNumbersTableAdapter As tblControlNumbersTableAdapter
        Public Property tblF4807DcTableAdapter As tblF4807DcTableAdapter
        Public Property tblF4807DTableAdapter As tblF4807DTableAdapter
        Public Property tblPayeesTableAdapter As tblPayeesTableAdapter
        Public Property tblSortSettingsTableAdapter As tblSortSettingsTableAdapter
    End Class
End Namespace
