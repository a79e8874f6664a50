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
    End Class

    '''<summary>
    '''tblF4805: one 480.5 summary per entity and form type.
    '''</summary>
    Public Class tblF4805TableAdapter
        Inherits QueryTableAdapter

        Private Const Columns As String = "F4805ID, EntityID, F4805Amended, F4805Duplicate, F4805NumberOfDocuments, F4805AmountWithheld, F4805TotalAmountPaid, F4805Date, F4805Title, TypeOf480, AmendedDate"

        Public Overloads Function Fill(ByVal dataTable As dsClientData.tblF4805DataTable, ByVal F4805ID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT " & Columns & " FROM tblF4805 WHERE (F4805ID = ?)", F4805ID)
        End Function

        Public Overloads Function Update(ByVal dataTable As dsClientData.tblF4805DataTable) As Integer
            Dim da As New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim names() As String = Columns.Split(","c).Select(Function(n) n.Trim).Skip(1).ToArray
            da.InsertCommand = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO tblF4805 (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n) "?")) & ")", Me.Connection)
            da.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand("UPDATE tblF4805 SET " & String.Join(", ", names.Select(Function(n) n & " = ?")) & " WHERE (F4805ID = ?)", Me.Connection)
            da.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand("DELETE FROM tblF4805 WHERE (F4805ID = ?)", Me.Connection)
            For Each n As String In names
                da.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(n, Nothing) With {.SourceColumn = n})
                da.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(n, Nothing) With {.SourceColumn = n})
            Next
            da.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_F4805ID", Nothing) With {.SourceColumn = "F4805ID", .SourceVersion = Global.System.Data.DataRowVersion.Original})
            da.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_F4805ID", Nothing) With {.SourceColumn = "F4805ID", .SourceVersion = Global.System.Data.DataRowVersion.Original})
            Return da.Update(dataTable)
        End Function

        Public Overloads Function Insert(ByVal EntityID As Integer, ByVal F4805Amended As Boolean, ByVal F4805Duplicate As Boolean, ByVal F4805NumberOfDocuments As Integer, ByVal F4805AmountWithheld As Decimal, ByVal F4805TotalAmountPaid As Decimal, ByVal F4805Date As String, ByVal F4805Title As String, ByVal TypeOf480 As Integer, ByVal AmendedDate As String) As Integer
            Return Me.Execute("INSERT INTO tblF4805 (EntityID, F4805Amended, F4805Duplicate, F4805NumberOfDocuments, F4805AmountWithheld, F4805TotalAmountPaid, F4805Date, F4805Title, TypeOf480, AmendedDate) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                EntityID, F4805Amended, F4805Duplicate, F4805NumberOfDocuments, F4805AmountWithheld, F4805TotalAmountPaid, F4805Date, F4805Title, TypeOf480, AmendedDate)
        End Function
    End Class

    '''<summary>
    '''tblForms: the summaries of an entity as the side panel lists them (rows of tblF4805).
    '''</summary>
    Public Class tblFormsTableAdapter
        Inherits QueryTableAdapter

        Public Overloads Function Fill(ByVal dataTable As dsClientData.tblFormsDataTable, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT F4805ID, TypeOf480 FROM tblF4805 WHERE (EntityID = ?) ORDER BY TypeOf480", EntityID)
        End Function

        Public Function InsertForm(ByVal EntityID As Integer, ByVal TypeOf480 As Integer) As Integer
            Return Me.Execute("INSERT INTO tblF4805 (EntityID, F4805Amended, F4805Duplicate, F4805NumberOfDocuments, F4805AmountWithheld, F4805TotalAmountPaid, TypeOf480) VALUES (?, False, False, 0, 0, 0, ?)", EntityID, TypeOf480)
        End Function

        Public Function DeleteForm(ByVal F4805ID As Integer) As Integer
            Return Me.Execute("DELETE FROM tblF4805 WHERE (F4805ID = ?)", F4805ID)
        End Function

        Public Function GetFormId(ByVal EntityID As Integer, ByVal TypeOf480 As Integer) As Integer
            Return CInt(Me.Scalar("SELECT MIN(F4805ID) FROM tblF4805 WHERE (EntityID = ?) AND (TypeOf480 = ?)", EntityID, TypeOf480))
        End Function

        Public Function GetFormTypeof480(ByVal F4805ID As Integer) As Integer
            Return CInt(Me.Scalar("SELECT TypeOf480 FROM tblF4805 WHERE (F4805ID = ?)", F4805ID))
        End Function

        Public Function CountFormsByFormType(ByVal EntityID As Integer, ByVal TypeOf480 As Integer) As Integer
            Return CInt(Me.Scalar("SELECT COUNT(*) FROM tblF4805 WHERE (EntityID = ?) AND (TypeOf480 = ?)", EntityID, TypeOf480))
        End Function

        Public Function FormCount(ByVal EntityID As Integer) As Integer
            Return CInt(Me.Scalar("SELECT COUNT(*) FROM tblF4805 WHERE (EntityID = ?)", EntityID))
        End Function
    End Class

    '''<summary>
    '''The e-file counts and dates the IEL print compares: a form type's 480.6/480.7 forms of the
    '''entity (All), those e-filed (EF), their corrections (c), the latest e-file and amended dates.
    '''</summary>
    Public Class tblF4806XAllTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal EntityID As Integer, ByVal F4806XType As String) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS TotalCount FROM tblF4806X WHERE (EntityID = ?) AND (F4806XType = ?)", EntityID, F4806XType)
        End Function
    End Class
    Public Class tblF4806XEFTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal F4806XType As String, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS EFCount FROM tblF4806X WHERE (F4806XType = ?) AND (EntityID = ?) AND (EFiled = True)", F4806XType, EntityID)
        End Function
    End Class
    Public Class tblF4806XcAllTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal F4806XType As String) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS TotalCount FROM tblF4806XC WHERE (F4806XType = ?)", F4806XType)
        End Function
    End Class
    Public Class tblF4806XcEFTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal F4806XType As String) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS EFCount FROM tblF4806XC WHERE (F4806XType = ?) AND (EFiled = True)", F4806XType)
        End Function
    End Class
    Public Class tblF4806XAmendedDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal F4806XType As String) As Integer
            Return Me.FillBy(dataTable, "SELECT MAX(AmendedDate) AS AmendedDate FROM tblF4806XC WHERE (F4806XType = ?)", F4806XType)
        End Function
    End Class
    Public Class F4806XEFDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal F4806XType As String) As Integer
            Return Me.FillBy(dataTable, "SELECT MAX(EFiledDate) AS EFDate FROM tblF4806X WHERE (F4806XType = ?) AND (EFiled = True)", F4806XType)
        End Function
    End Class
    Public Class F4806XCEFDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal F4806XType As String) As Integer
            Return Me.FillBy(dataTable, "SELECT MAX(EFiledDate) AS EFDate FROM tblF4806XC WHERE (F4806XType = ?) AND (EFiled = True)", F4806XType)
        End Function
    End Class

    '''<summary>The same for 480.7C (tblF4807C, corrections tblF4807Cc) and 480.7D (tblF4807D, tblF4807Dc).</summary>
    Public Class tblF4807CAllTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS TotalCount FROM tblF4807C WHERE (EntityID = ?)", EntityID)
        End Function
    End Class
    Public Class tblF4807CEFTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS EFCount FROM tblF4807C WHERE (EntityID = ?) AND (EFiled = True)", EntityID)
        End Function
    End Class
    Public Class tblF4807CcAllTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS TotalCount FROM tblF4807Cc")
        End Function
    End Class
    Public Class tblF4807cCEFTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS EFCount FROM tblF4807Cc WHERE (EFiled = True)")
        End Function
    End Class
    Public Class tblF4807CAmendedDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT MAX(AmendedDate) AS AmendedDate FROM tblF4807Cc")
        End Function
    End Class
    Public Class F4807CEFDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT MAX(EFiledDate) AS EFDate FROM tblF4807C WHERE (EFiled = True)")
        End Function
    End Class
    Public Class F4807CcEFDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT MAX(EFiledDate) AS EFDate FROM tblF4807Cc WHERE (EFiled = True)")
        End Function
    End Class
    Public Class tblF4807DAllTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS TotalCount FROM tblF4807D WHERE (EntityID = ?)", EntityID)
        End Function
    End Class
    Public Class tblF4807DEFTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal EntityID As Integer) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS EFCount FROM tblF4807D WHERE (EntityID = ?) AND (EFiled = True)", EntityID)
        End Function
    End Class
    Public Class tblF4807DcAllTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS TotalCount FROM tblF4807Dc")
        End Function
    End Class
    Public Class tblF4807DcEFTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT COUNT(*) AS EFCount FROM tblF4807Dc WHERE (EFiled = True)")
        End Function
    End Class
    Public Class tblF4807DAmendedDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT MAX(AmendedDate) AS AmendedDate FROM tblF4807Dc")
        End Function
    End Class
    Public Class F4807DEFDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT MAX(EFiledDate) AS EFDate FROM tblF4807D WHERE (EFiled = True)")
        End Function
    End Class
    Public Class F4807DcEFDateTableAdapter
        Inherits QueryTableAdapter
        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillBy(dataTable, "SELECT MAX(EFiledDate) AS EFDate FROM tblF4807Dc WHERE (EFiled = True)")
        End Function
    End Class
End Namespace
