Namespace dsClientDataTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblF4806X_NoCorrTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF4806X_NoCorr"
            tableMapping.ColumnMappings.Add("PayeeID", "PayeeID")
            tableMapping.ColumnMappings.Add("F4806XID", "F4806XID")
            tableMapping.ColumnMappings.Add("SocialSecurityNo", "SocialSecurityNo")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("PayeeAddress1", "PayeeAddress1")
            tableMapping.ColumnMappings.Add("PayeeAddress2", "PayeeAddress2")
            tableMapping.ColumnMappings.Add("PayeeCity", "PayeeCity")
            tableMapping.ColumnMappings.Add("PayeeState", "PayeeState")
            tableMapping.ColumnMappings.Add("PayeeZip", "PayeeZip")
            tableMapping.ColumnMappings.Add("F4806XType", "F4806XType")
            tableMapping.ColumnMappings.Add("F4806Paid01", "F4806Paid01")
            tableMapping.ColumnMappings.Add("F4806Paid02", "F4806Paid02")
            tableMapping.ColumnMappings.Add("F4806Paid03", "F4806Paid03")
            tableMapping.ColumnMappings.Add("F4806Paid04", "F4806Paid04")
            tableMapping.ColumnMappings.Add("F4806Paid05", "F4806Paid05")
            tableMapping.ColumnMappings.Add("F4806Paid06", "F4806Paid06")
            tableMapping.ColumnMappings.Add("F4806Paid07", "F4806Paid07")
            tableMapping.ColumnMappings.Add("F4806Paid08", "F4806Paid08")
            tableMapping.ColumnMappings.Add("F4806Paid09", "F4806Paid09")
            tableMapping.ColumnMappings.Add("F4806Paid10", "F4806Paid10")
            tableMapping.ColumnMappings.Add("F4806With01", "F4806With01")
            tableMapping.ColumnMappings.Add("F4806With02", "F4806With02")
            tableMapping.ColumnMappings.Add("F4806With03", "F4806With03")
            tableMapping.ColumnMappings.Add("F4806With04", "F4806With04")
            tableMapping.ColumnMappings.Add("F4806With05", "F4806With05")
            tableMapping.ColumnMappings.Add("F4806With06", "F4806With06")
            tableMapping.ColumnMappings.Add("F4806With07", "F4806With07")
            tableMapping.ColumnMappings.Add("F4806With08", "F4806With08")
            tableMapping.ColumnMappings.Add("F4806With09", "F4806With09")
            tableMapping.ColumnMappings.Add("F4806With10", "F4806With10")
            tableMapping.ColumnMappings.Add("ControlNumber", "ControlNumber")
            tableMapping.ColumnMappings.Add("BanckAccountID", "BanckAccountID")
            tableMapping.ColumnMappings.Add("AcctNumber", "AcctNumber")
            tableMapping.ColumnMappings.Add("TypeOfBusiness", "TypeOfBusiness")
            tableMapping.ColumnMappings.Add("F4806DLine8A", "F4806DLine8A")
            tableMapping.ColumnMappings.Add("F4806DLine8B", "F4806DLine8B")
            tableMapping.ColumnMappings.Add("F4806DLine8C", "F4806DLine8C")
            tableMapping.ColumnMappings.Add("F4806DLine8D", "F4806DLine8D")
            tableMapping.ColumnMappings.Add("F4806DLine9A", "F4806DLine9A")
            tableMapping.ColumnMappings.Add("F4806DLine9B", "F4806DLine9B")
            tableMapping.ColumnMappings.Add("F4806DLine9C", "F4806DLine9C")
            tableMapping.ColumnMappings.Add("F4806DLine9D", "F4806DLine9D")
            tableMapping.ColumnMappings.Add("F4806Paid11", "F4806Paid11")
            tableMapping.ColumnMappings.Add("F4806With11", "F4806With11")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblPayees.PayeeID, tblF4806X.F4806XID, tblPayees.SocialSecurit"& _ 
                "yNo, tblPayees.Name, tblPayees.PayeeAddress1, tblPayees.PayeeAddress2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblPayees.PayeeCity, tblPayees.PayeeState, tblPa" & _ 
                "yees.PayeeZip, tblF4806X.F4806XType, tblF4806X.F4806Paid01, tblF4806X.F4806Paid02, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF4806X" & _ 
                ".F4806Paid03, tblF4806X.F4806Paid04, tblF4806X.F4806Paid05, tblF4806X.F4806Paid06, tblF4806X.F4806Paid07, tblF4806X.F4806Paid08, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF4806X" & _ 
                ".F4806Paid09, tblF4806X.F4806Paid10, tblF4806X.F4806Paid11, tblF4806X.F4806With01, tblF4806X.F4806With02, tblF4806X.F4806With03, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF4806X" & _ 
                ".F4806With04, tblF4806X.F4806With05, tblF4806X.F4806With06, tblF4806X.F4806With07, tblF4806X.F4806With08, tblF4806X.F4806With09, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF4806X" & _ 
                ".F4806With10, tblF4806X.F4806With11, tblF4806X.ControlNumber, tblF4806X.BanckAccoun"& _ 
                "tID, tblPayeesAccts.AcctNumber, tblPayees.TypeOfBusiness, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF4806X.F4806DLine8A, tblF4806X.F4806DLine8B, tblF" & _ 
                "4806X.F4806DLine8C, tblF4806X.F4806DLine8D, tblF4806X.F4806DLine9A, tblF4806X.F48" & _ 
                "06DLine9B, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF4806X.F4806DLine9C, tblF4806X.F4806DLine9D"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (((tblPayees INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF4806X ON tblPayees.Payee"& _ 
                "ID = tblF4806X.PayeeID) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblPayeesAccts ON tblF4806X.B"& _ 
                "anckAccountID = tblPayeesAccts.AcctID) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF4806XC ON t"& _ 
                "blF4806X.F4806XID = tblF4806XC.F4806XID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (tblPayees.EntityID = ?) AND (tbl"& _ 
                "F4806XC.F4806XcID IS NULL) AND (tblF4806X.EFiled = - 1) AND (tblF4806X.F4806XType "& _ 
                "= ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.WChar, 4, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F4806XType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4806X_NoCorrDataTable, ByVal EntityID As Global.System.Nullable(Of Integer), ByVal F4806XType As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (EntityID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F4806XType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(F4806XType,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
