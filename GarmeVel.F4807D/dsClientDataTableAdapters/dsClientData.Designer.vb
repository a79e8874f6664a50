Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblF4807D_NoCorrTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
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
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "tblF4807D_NoCorr"
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("SocialSecurityNo", "SocialSecurityNo")
            tableMapping.ColumnMappings.Add("PayeeAddress1", "PayeeAddress1")
            tableMapping.ColumnMappings.Add("PayeeAddress2", "PayeeAddress2")
            tableMapping.ColumnMappings.Add("PayeeCity", "PayeeCity")
            tableMapping.ColumnMappings.Add("PayeeState", "PayeeState")
            tableMapping.ColumnMappings.Add("PayeeZip", "PayeeZip")
            tableMapping.ColumnMappings.Add("TypeOfBusiness", "TypeOfBusiness")
            tableMapping.ColumnMappings.Add("F4807DID", "F4807DID")
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            tableMapping.ColumnMappings.Add("PayeeID", "PayeeID")
            tableMapping.ColumnMappings.Add("CustomerNo", "CustomerNo")
            tableMapping.ColumnMappings.Add("Line01Acc", "Line01Acc")
            tableMapping.ColumnMappings.Add("Line01Tot", "Line01Tot")
            tableMapping.ColumnMappings.Add("Line01Int", "Line01Int")
            tableMapping.ColumnMappings.Add("Line02Acc", "Line02Acc")
            tableMapping.ColumnMappings.Add("Line02Tot", "Line02Tot")
            tableMapping.ColumnMappings.Add("Line02Int", "Line02Int")
            tableMapping.ColumnMappings.Add("Line03Acc", "Line03Acc")
            tableMapping.ColumnMappings.Add("Line03Tot", "Line03Tot")
            tableMapping.ColumnMappings.Add("Line03Int", "Line03Int")
            tableMapping.ColumnMappings.Add("Line04Acc", "Line04Acc")
            tableMapping.ColumnMappings.Add("Line04Tot", "Line04Tot")
            tableMapping.ColumnMappings.Add("Line04Int", "Line04Int")
            tableMapping.ColumnMappings.Add("Line05Acc", "Line05Acc")
            tableMapping.ColumnMappings.Add("Line05Tot", "Line05Tot")
            tableMapping.ColumnMappings.Add("Line05Int", "Line05Int")
            tableMapping.ColumnMappings.Add("Line06Acc", "Line06Acc")
            tableMapping.ColumnMappings.Add("Line06Tot", "Line06Tot")
            tableMapping.ColumnMappings.Add("Line06Int", "Line06Int")
            tableMapping.ColumnMappings.Add("Line07Acc", "Line07Acc")
            tableMapping.ColumnMappings.Add("Line07Tot", "Line07Tot")
            tableMapping.ColumnMappings.Add("Line07Int", "Line07Int")
            tableMapping.ColumnMappings.Add("Line08Acc", "Line08Acc")
            tableMapping.ColumnMappings.Add("Line08Tot", "Line08Tot")
            tableMapping.ColumnMappings.Add("Line08Int", "Line08Int")
            tableMapping.ColumnMappings.Add("Line09Acc", "Line09Acc")
            tableMapping.ColumnMappings.Add("Line09Tot", "Line09Tot")
            tableMapping.ColumnMappings.Add("Line09Int", "Line09Int")
            tableMapping.ColumnMappings.Add("Line10Acc", "Line10Acc")
            tableMapping.ColumnMappings.Add("Line10Tot", "Line10Tot")
            tableMapping.ColumnMappings.Add("Line10Int", "Line10Int")
            tableMapping.ColumnMappings.Add("ControlNo", "ControlNo")
            tableMapping.ColumnMappings.Add("EFiled", "EFiled")
            tableMapping.ColumnMappings.Add("EfiledDate", "EfiledDate")
            tableMapping.ColumnMappings.Add("AmendedDate", "AmendedDate")
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblPayees.PayeeID, tblPayees.Name, tblPayees.SocialSecurityNo, tblP"& _ 
                "ayees.PayeeAddress1, tblPayees.PayeeAddress2, tblPayees.PayeeCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPayees.PayeeState, tblPayees"& _ 
                ".PayeeZip, tblPayees.TypeOfBusiness, tblF4807D.F4807DID, tblF4807D.EntityID, tblF"& _ 
                "4807D.PayeeID AS Expr1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4807D.CustomerNo, tblF4807D.Line01"& _ 
                "Acc, tblF4807D.Line01Tot, tblF4807D.Line01Int, tblF4807D.Line02Acc, tblF4807D.Li"& _ 
                "ne02Tot, tblF4807D.Line02Int, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4807D.Line03Acc, tblF4807D.Line03Tot,"& _ 
                " tblF4807D.Line03Int, tblF4807D.Line04Acc, tblF4807D.Line04Tot, tblF4807D.Line04I"& _ 
                "nt, tblF4807D.Line05Acc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4807D.Line05Tot, tblF4807D.Line05Int,"& _ 
                " tblF4807D.Line06Acc, tblF4807D.Line06Tot, tblF4807D.Line06Int, tblF4807D.Line07A"& _ 
                "cc, tblF4807D.Line07Tot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4807D.Line07Int, tblF4807D.Line08Acc,"& _ 
                " tblF4807D.Line08Tot, tblF4807D.Line08Int, tblF4807D.Line09Acc, tblF4807D.Line09T"& _ 
                "ot, tblF4807D.Line09Int, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4807D.Line10Acc, tblF4807D.Line10Tot,"& _ 
                " tblF4807D.Line10Int, tblF4807D.ControlNo, tblF4807D.EFiled, tblF4807D.EfiledDate"& _ 
                ", tblF4807D.AmendedDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((tblF4807D INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPayees O"& _ 
                "N tblF4807D.PayeeID = tblPayees.PayeeID) LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4807Dc ON tblF4807D."& _ 
                "F4807DID = tblF4807Dc.F4807DID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblPayees.EntityID = ?) AND (tblF4807D.EF"& _ 
                "iled = - 1) AND (tblF4807Dc.F4807DIDC IS NULL)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY tblPayees.SocialSecurityNo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4807D_NoCorrDataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (EntityID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal EntityID As Global.System.Nullable(Of Integer)) As dsClientData.tblF4807D_NoCorrDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (EntityID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dsClientData.tblF4807D_NoCorrDataTable = New dsClientData.tblF4807D_NoCorrDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblSummaryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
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
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "tblSummary"
            tableMapping.ColumnMappings.Add("FormCount", "FormCount")
            tableMapping.ColumnMappings.Add("Line01Tot", "Line01Tot")
            tableMapping.ColumnMappings.Add("Line01Int", "Line01Int")
            tableMapping.ColumnMappings.Add("Line02Tot", "Line02Tot")
            tableMapping.ColumnMappings.Add("Line02Int", "Line02Int")
            tableMapping.ColumnMappings.Add("Line03Tot", "Line03Tot")
            tableMapping.ColumnMappings.Add("Line03Int", "Line03Int")
            tableMapping.ColumnMappings.Add("Line04Tot", "Line04Tot")
            tableMapping.ColumnMappings.Add("Line04Int", "Line04Int")
            tableMapping.ColumnMappings.Add("Line05Tot", "Line05Tot")
            tableMapping.ColumnMappings.Add("Line05Int", "Line05Int")
            tableMapping.ColumnMappings.Add("Line06Tot", "Line06Tot")
            tableMapping.ColumnMappings.Add("Line06Int", "Line06Int")
            tableMapping.ColumnMappings.Add("Line07Tot", "Line07Tot")
            tableMapping.ColumnMappings.Add("Line07Int", "Line07Int")
            tableMapping.ColumnMappings.Add("Line08Tot", "Line08Tot")
            tableMapping.ColumnMappings.Add("Line08Int", "Line08Int")
            tableMapping.ColumnMappings.Add("Line09Tot", "Line09Tot")
            tableMapping.ColumnMappings.Add("Line09Int", "Line09Int")
            tableMapping.ColumnMappings.Add("Line10Tot", "Line10Tot")
            tableMapping.ColumnMappings.Add("Line10Int", "Line10Int")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("CompanyIDNumber", "CompanyIDNumber")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress1", "CompanyPostalAddress1")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress2", "CompanyPostalAddress2")
            tableMapping.ColumnMappings.Add("CompanyPostalCity", "CompanyPostalCity")
            tableMapping.ColumnMappings.Add("CompanyPostalState", "CompanyPostalState")
            tableMapping.ColumnMappings.Add("CompanyPostalZip", "CompanyPostalZip")
            tableMapping.ColumnMappings.Add("CompanyTypeofBusiness", "CompanyTypeofBusiness")
            tableMapping.ColumnMappings.Add("CompanyTaxYear", "CompanyTaxYear")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        COUNT(qryF4807D_ElectronicFiling.PayeeID) AS FormCount, SUM"& _ 
                "(qryF4807D_ElectronicFiling.Line01Tot) AS Line01Tot, SUM(qryF4807D_ElectronicFil"& _ 
                "ing.Line01Int) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AS Line01Int, SUM(qryF4807D_ElectronicFiling.Line02Tot) AS"& _ 
                " Line02Tot, SUM(qryF4807D_ElectronicFiling.Line02Int) AS Line02Int, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "          SUM(qryF4807D_ElectronicFiling.Line03Tot) AS Line03Tot, SUM(qr"& _ 
                "yF4807D_ElectronicFiling.Line03Int) AS Line03Int, SUM(qryF4807D_ElectronicFiling"& _ 
                ".Line04Tot) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AS Line04Tot, SUM(qryF4807D_ElectronicFiling.Line04Int) AS"& _ 
                " Line04Int, SUM(qryF4807D_ElectronicFiling.Line05Tot) AS Line05Tot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "          SUM(qryF4807D_ElectronicFiling.Line05Int) AS Line05Int, SUM(qr"& _ 
                "yF4807D_ElectronicFiling.Line06Tot) AS Line06Tot, SUM(qryF4807D_ElectronicFiling"& _ 
                ".Line06Int) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AS Line06Int, SUM(qryF4807D_ElectronicFiling.Line07Tot) AS"& _ 
                " Line07Tot, SUM(qryF4807D_ElectronicFiling.Line07Int) AS Line07Int, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "          SUM(qryF4807D_ElectronicFiling.Line08Tot) AS Line08Tot, SUM(qr"& _ 
                "yF4807D_ElectronicFiling.Line08Int) AS Line08Int, SUM(qryF4807D_ElectronicFiling"& _ 
                ".Line09Tot) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AS Line09Tot, SUM(qryF4807D_ElectronicFiling.Line09Int) AS"& _ 
                " Line09Int, SUM(qryF4807D_ElectronicFiling.Line10Tot) AS Line10Tot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "                SUM(qryF4807D_ElectronicFiling.Line10Int) AS Line10Int, tblBa"& _ 
                "sicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAdd"& _ 
                "ress1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPost"& _ 
                "alCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTa"& _ 
                "xYear"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            (qryF4807D_ElectronicFiling INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            tblBasicInfo ON qryF4807D_ElectronicFiling.EntityID = tblBasicI"& _ 
                "nfo.EntityID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (qryF4807D_ElectronicFiling.EntityID = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY tblBasicInfo.CompanyName,"& _ 
                " tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.C"& _ 
                "ompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.CompanyPostalCity, tblBasicInfo.Compa"& _ 
                "nyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTypeofBusiness,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.CompanyTaxYear"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblSummaryDataTable, ByVal EntityID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(EntityID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
