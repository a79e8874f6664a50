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
    Public Class tblRptF4807DTableAdapter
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
            tableMapping.DataSetTable = "tblRptF4807D"
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("CompanyIDNumber", "CompanyIDNumber")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress1", "CompanyPostalAddress1")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress2", "CompanyPostalAddress2")
            tableMapping.ColumnMappings.Add("CompanyPostalCity", "CompanyPostalCity")
            tableMapping.ColumnMappings.Add("CompanyPostalState", "CompanyPostalState")
            tableMapping.ColumnMappings.Add("CompanyPostalZip", "CompanyPostalZip")
            tableMapping.ColumnMappings.Add("CompanyPhone", "CompanyPhone")
            tableMapping.ColumnMappings.Add("CompanyTypeofBusiness", "CompanyTypeofBusiness")
            tableMapping.ColumnMappings.Add("CompanyTaxYear", "CompanyTaxYear")
            tableMapping.ColumnMappings.Add("ContactPerson", "ContactPerson")
            tableMapping.ColumnMappings.Add("ContactPhone", "ContactPhone")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("SocialSecurityNo", "SocialSecurityNo")
            tableMapping.ColumnMappings.Add("PayeeCode", "PayeeCode")
            tableMapping.ColumnMappings.Add("PayeeAddress1", "PayeeAddress1")
            tableMapping.ColumnMappings.Add("PayeeAddress2", "PayeeAddress2")
            tableMapping.ColumnMappings.Add("PayeeCity", "PayeeCity")
            tableMapping.ColumnMappings.Add("PayeeState", "PayeeState")
            tableMapping.ColumnMappings.Add("PayeeZip", "PayeeZip")
            tableMapping.ColumnMappings.Add("PayeePhone", "PayeePhone")
            tableMapping.ColumnMappings.Add("TypeOfBusiness", "TypeOfBusiness")
            tableMapping.ColumnMappings.Add("TypeOfWithholding", "TypeOfWithholding")
            tableMapping.ColumnMappings.Add("TypeOfEntity", "TypeOfEntity")
            tableMapping.ColumnMappings.Add("Engaged", "Engaged")
            tableMapping.ColumnMappings.Add("Residency", "Residency")
            tableMapping.ColumnMappings.Add("Citizenship", "Citizenship")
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
            tableMapping.ColumnMappings.Add("F4807DDup", "F4807DDup")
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
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyPhone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear, tblBasicInfo.ContactPerson, tblBasicInfo.ContactPhone, tblPayees.Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees.SocialSecurityNo, tblPayees.PayeeCode, tblPayees.PayeeAddress1, tblPayees.PayeeAddress2, tblPayees.PayeeCity, tblPayees.PayeeState, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees.PayeeZip, tblPayees.PayeePhone, tblPayees.TypeOfBusiness, tblPayees.TypeOfWithholding, tblPayees.TypeOfEntity, tblPayees.Engaged, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees.Residency, tblPayees.Citizenship, tblF4807D.CustomerNo, tblF4807D.Line01Acc, tblF4807D.Line01Tot, tblF4807D.Line01Int, tblF4807D.Line02Acc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D.Line02Tot, tblF4807D.Line02Int, tblF4807D.Line03Acc, tblF4807D.Line03Tot, tblF4807D.Line03Int, tblF4807D.Line04Acc, tblF4807D.Line04Tot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D.Line04Int, tblF4807D.Line05Acc, tblF4807D.Line05Tot, tblF4807D.Line05Int, tblF4807D.Line06Acc, tblF4807D.Line06Tot, tblF4807D.Line06Int, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D.Line07Acc, tblF4807D.Line07Tot, tblF4807D.Line07Int, tblF4807D.Line08Acc, tblF4807D.Line08Tot, tblF4807D.Line08Int, tblF4807D.Line09Acc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D.Line09Tot, tblF4807D.Line09Int, tblF4807D.Line10Acc, tblF4807D.Line10Tot, tblF4807D.Line10Int, tblF4807D.ControlNo, tblF4807D.EFiled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D.EfiledDate, tblF4807D.AmendedDate, tblF4807D.F4807DDup"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            ((tblBasicInfo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D ON tblBasicInfo.EntityID = tblF4807D.EntityID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees ON tblF4807D.PayeeID = tblPayees.PayeeID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyPhone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear, tblBasicInfo.ContactPerson, tblBasicInfo.ContactPhone, tblPayees.Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees.SocialSecurityNo, tblPayees.PayeeCode, tblPayees.PayeeAddress1, tblPayees.PayeeAddress2, tblPayees.PayeeCity, tblPayees.PayeeState, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees.PayeeZip, tblPayees.PayeePhone, tblPayees.TypeOfBusiness, tblPayees.TypeOfWithholding, tblPayees.TypeOfEntity, tblPayees.Engaged, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees.Residency, tblPayees.Citizenship, tblF4807D.CustomerNo, tblF4807D.Line01Acc, tblF4807D.Line01Tot, tblF4807D.Line01Int, tblF4807D.Line02Acc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D.Line02Tot, tblF4807D.Line02Int, tblF4807D.Line03Acc, tblF4807D.Line03Tot, tblF4807D.Line03Int, tblF4807D.Line04Acc, tblF4807D.Line04Tot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D.Line04Int, tblF4807D.Line05Acc, tblF4807D.Line05Tot, tblF4807D.Line05Int, tblF4807D.Line06Acc, tblF4807D.Line06Tot, tblF4807D.Line06Int, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D.Line07Acc, tblF4807D.Line07Tot, tblF4807D.Line07Int, tblF4807D.Line08Acc, tblF4807D.Line08Tot, tblF4807D.Line08Int, tblF4807D.Line09Acc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D.Line09Tot, tblF4807D.Line09Int, tblF4807D.Line10Acc, tblF4807D.Line10Tot, tblF4807D.Line10Int, tblF4807D.ControlNo, tblF4807D.EFiled, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D.EfiledDate, tblF4807D.AmendedDate, tblF4807D.F4807DDup"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            ((tblBasicInfo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D ON tblBasicInfo.EntityID = tblF4807D.EntityID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees ON tblF4807D.PayeeID = tblPayees.PayeeID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (tblF4807D.F4807DID = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4807DID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F4807DID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyPhone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear, tblBasicInfo.ContactPerson, tblBasicInfo.ContactPhone, tblPayees.PayeePhone, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees.TypeOfWithholding, tblPayees.TypeOfEntity, tblPayees.Engaged, tblPayees.Residency, tblPayees.Citizenship, tblF4807Dc.Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807Dc.SocialSecurityNo, tblF4807Dc.PayeeCode, tblF4807Dc.PayeeAddress1, tblF4807Dc.PayeeAddress2, tblF4807Dc.PayeeCity, tblF4807Dc.PayeeState, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807Dc.PayeeZip, tblF4807Dc.TypeOfBusiness, tblF4807Dc.CustomerNo, tblF4807Dc.Line01Acc, tblF4807Dc.Line01Tot, tblF4807Dc.Line01Int, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807Dc.Line02Acc, tblF4807Dc.Line02Tot, tblF4807Dc.Line02Int, tblF4807Dc.Line03Acc, tblF4807Dc.Line03Tot, tblF4807Dc.Line03Int, tblF4807Dc.Line04Acc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807Dc.Line04Tot, tblF4807Dc.Line04Int, tblF4807Dc.Line05Acc, tblF4807Dc.Line05Tot, tblF4807Dc.Line05Int, tblF4807Dc.Line06Acc, tblF4807Dc.Line06Tot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807Dc.Line06Int, tblF4807Dc.Line07Acc, tblF4807Dc.Line07Tot, tblF4807Dc.Line07Int, tblF4807Dc.Line08Acc, tblF4807Dc.Line08Tot, tblF4807Dc.Line08Int, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807Dc.Line09Acc, tblF4807Dc.Line09Tot, tblF4807Dc.Line09Int, tblF4807Dc.Line10Acc, tblF4807Dc.Line10Tot, tblF4807Dc.Line10Int, tblF4807Dc.ControlNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807Dc.EFiled, tblF4807Dc.EfiledDate, tblF4807Dc.AmendedDate, tblF4807Dc.F4807DDup"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            (((tblBasicInfo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807D ON tblBasicInfo.EntityID = tblF4807D.EntityID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees ON tblF4807D.PayeeID = tblPayees.PayeeID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF4807Dc ON tblF4807D.F4807DID = tblF4807Dc.F4807DID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (tblF4807Dc.F4807DIDC = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4807DIDC", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F4807DIDC", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblRptF4807DDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByID(ByVal dataTable As dsClientData.tblRptF4807DDataTable, ByVal F4807DID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(F4807DID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByIDCorr(ByVal dataTable As dsClientData.tblRptF4807DDataTable, ByVal F4807DIDC As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(F4807DIDC,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
