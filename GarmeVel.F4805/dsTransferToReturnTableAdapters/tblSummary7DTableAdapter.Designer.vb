Option Strict Off
Option Explicit On

Namespace dsTransferToReturnTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblSummary7DTableAdapter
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
            tableMapping.DataSetTable = "tblSummary7D"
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
            Me._commandCollection(0).CommandText = "SELECT        COUNT(qryF4807D_ElectronicFiling.PayeeID) AS FormCount, SUM(qryF4807D_ElectronicFiling.Line01Tot) AS Line01Tot, SUM(qryF4807D_ElectronicFiling.Line01Int) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         AS Line01Int, SUM(qryF4807D_ElectronicFiling.Line02Tot) AS Line02Tot, SUM(qryF4807D_ElectronicFiling.Line02Int) AS Line02Int, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(qryF4807D_ElectronicFiling.Line03Tot) AS Line03Tot, SUM(qryF4807D_ElectronicFiling.Line03Int) AS Line03Int, SUM(qryF4807D_ElectronicFiling.Line04Tot) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         AS Line04Tot, SUM(qryF4807D_ElectronicFiling.Line04Int) AS Line04Int, SUM(qryF4807D_ElectronicFiling.Line05Tot) AS Line05Tot, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(qryF4807D_ElectronicFiling.Line05Int) AS Line05Int, SUM(qryF4807D_ElectronicFiling.Line06Tot) AS Line06Tot, SUM(qryF4807D_ElectronicFiling.Line06Int) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         AS Line06Int, SUM(qryF4807D_ElectronicFiling.Line07Tot) AS Line07Tot, SUM(qryF4807D_ElectronicFiling.Line07Int) AS Line07Int, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(qryF4807D_ElectronicFiling.Line08Tot) AS Line08Tot, SUM(qryF4807D_ElectronicFiling.Line08Int) AS Line08Int, SUM(qryF4807D_ElectronicFiling.Line09Tot) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         AS Line09Tot, SUM(qryF4807D_ElectronicFiling.Line09Int) AS Line09Int, SUM(qryF4807D_ElectronicFiling.Line10Tot) AS Line10Tot, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(qryF4807D_ElectronicFiling.Line10Int) AS Line10Int, tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            (qryF4807D_ElectronicFiling INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblBasicInfo ON qryF4807D_ElectronicFiling.EntityID = tblBasicInfo.EntityID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "WHERE        (qryF4807D_ElectronicFiling.EntityID = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "GROUP BY tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTypeofBusiness, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblBasicInfo.CompanyTaxYear"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsTransferToReturn.tblSummary7DDataTable, ByVal EntityID As Integer) As Integer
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
