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
    Public Class tblRptF499R2W2TableAdapter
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
        Public Property Connection() As Global.System.Data.OleDb.OleDbConnection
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
            tableMapping.DataSetTable = "tblRptF499R2W2"
            tableMapping.ColumnMappings.Add("F499R2W2ID", "F499R2W2ID")
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            tableMapping.ColumnMappings.Add("F499R2W2ControlNumber", "F499R2W2ControlNumber")
            tableMapping.ColumnMappings.Add("F499R2W2EmployeeID", "F499R2W2EmployeeID")
            tableMapping.ColumnMappings.Add("F499R2W2DatePenStart", "F499R2W2DatePenStart")
            tableMapping.ColumnMappings.Add("F499R2W2CostPensionAnnuity", "F499R2W2CostPensionAnnuity")
            tableMapping.ColumnMappings.Add("F499R2W2Wages", "F499R2W2Wages")
            tableMapping.ColumnMappings.Add("F499R2W2Commissions", "F499R2W2Commissions")
            tableMapping.ColumnMappings.Add("F499R2W2Allowances", "F499R2W2Allowances")
            tableMapping.ColumnMappings.Add("F499R2W2Tips", "F499R2W2Tips")
            tableMapping.ColumnMappings.Add("F499R2W2ReimbursedExpenses", "F499R2W2ReimbursedExpenses")
            tableMapping.ColumnMappings.Add("F499R2W2TaxWithheld", "F499R2W2TaxWithheld")
            tableMapping.ColumnMappings.Add("F499R2W2RetirementFund", "F499R2W2RetirementFund")
            tableMapping.ColumnMappings.Add("F499R2W2ContCODAPlans", "F499R2W2ContCODAPlans")
            tableMapping.ColumnMappings.Add("F483U5I4CktDdrOlbma", "F483U5I4CktDdrOlbma")
            tableMapping.ColumnMappings.Add("F410W0R6ZmbKpnUnyAqhgptuz", "F410W0R6ZmbKpnUnyAqhgptuz")
            tableMapping.ColumnMappings.Add("F499R2W2MedWagesTips", "F499R2W2MedWagesTips")
            tableMapping.ColumnMappings.Add("F480X4N4XszGqoIexf", "F480X4N4XszGqoIexf")
            tableMapping.ColumnMappings.Add("F458F4L0AgbNqkNaqHxgTzpt", "F458F4L0AgbNqkNaqHxgTzpt")
            tableMapping.ColumnMappings.Add("F402J6M5OhlGujZpsTmdw", "F402J6M5OhlGujZpsTmdw")
            tableMapping.ColumnMappings.Add("F489A8K3VwvDzeQU241", "F489A8K3VwvDzeQU241")
            tableMapping.ColumnMappings.Add("ImportID", "ImportID")
            tableMapping.ColumnMappings.Add("GroupCode", "GroupCode")
            tableMapping.ColumnMappings.Add("Efiled", "Efiled")
            tableMapping.ColumnMappings.Add("EfiledDate", "EfiledDate")
            tableMapping.ColumnMappings.Add("EfiledTime", "EfiledTime")
            tableMapping.ColumnMappings.Add("F414T4P7KzwPqlZxdjmkyj", "F414T4P7KzwPqlZxdjmkyj")
            tableMapping.ColumnMappings.Add("PayrollGroupID", "PayrollGroupID")
            tableMapping.ColumnMappings.Add("IsActive", "IsActive")
            tableMapping.ColumnMappings.Add("SocialSecurityNo", "SocialSecurityNo")
            tableMapping.ColumnMappings.Add("EmployeeNumber", "EmployeeNumber")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("MiddleName", "MiddleName")
            tableMapping.ColumnMappings.Add("LastFather", "LastFather")
            tableMapping.ColumnMappings.Add("LastMother", "LastMother")
            tableMapping.ColumnMappings.Add("Address1", "Address1")
            tableMapping.ColumnMappings.Add("Address2", "Address2")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("ZipCode", "ZipCode")
            tableMapping.ColumnMappings.Add("PayrollGroupName", "PayrollGroupName")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("CompanyIDNumber", "CompanyIDNumber")
            tableMapping.ColumnMappings.Add("EmployerAccountNum", "EmployerAccountNum")
            tableMapping.ColumnMappings.Add("PostalAddress1", "PostalAddress1")
            tableMapping.ColumnMappings.Add("PostalAddress2", "PostalAddress2")
            tableMapping.ColumnMappings.Add("PostalCity", "PostalCity")
            tableMapping.ColumnMappings.Add("PostalState", "PostalState")
            tableMapping.ColumnMappings.Add("PostalZipCode", "PostalZipCode")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("OperClosingDate", "OperClosingDate")
            tableMapping.ColumnMappings.Add("PhoneNumber", "PhoneNumber")
            tableMapping.ColumnMappings.Add("F499R2W2HealthCoverage", "F499R2W2HealthCoverage")
            tableMapping.ColumnMappings.Add("F499R2W2Contributions", "F499R2W2Contributions")
            tableMapping.ColumnMappings.Add("F499R2W2SaveDuplicate", "F499R2W2SaveDuplicate")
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
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblF499R2W2.F499R2W2ID, tblF499R2W2.EntityID, tblF499R2W2.F499R2W2ControlNumber, tblF499R2W2.F499R2W2EmployeeID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2DatePenStart, tblF499R2W2.F499R2W2CostPensionAnnuity, tblF499R2W2.F499R2W2Wages, tblF499R2W2.F499R2W2Commissions, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2Allowances, tblF499R2W2.F499R2W2Tips, tblF499R2W2.F499R2W2ReimbursedExpenses, tblF499R2W2.F499R2W2TaxWithheld, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2RetirementFund, tblF499R2W2.F499R2W2ContCODAPlans, tblF499R2W2.F483U5I4CktDdrOlbma, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F410W0R6ZmbKpnUnyAqhgptuz, tblF499R2W2.F499R2W2MedWagesTips, tblF499R2W2.F480X4N4XszGqoIexf, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F458F4L0AgbNqkNaqHxgTzpt, tblF499R2W2.F402J6M5OhlGujZpsTmdw, tblF499R2W2.F489A8K3VwvDzeQU241, tblF499R2W2.ImportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.GroupCode, tblF499R2W2.Efiled, tblF499R2W2.EfiledDate, tblF499R2W2.EfiledTime, tblF499R2W2.F414T4P7KzwPqlZxdjmkyj, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.PayrollGroupID, tblEmployees.IsActive, tblEmployees.SocialSecurityNo, tblEmployees.EmployeeNumber, tblEmployees.FirstName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.MiddleName, tblEmployees.LastFather, tblEmployees.LastMother, tblEmployees.Address1, tblEmployees.Address2, tblEmployees.City, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.State, tblEmployees.ZipCode, tblPayrollGroups.PayrollGroupName, tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.EmployerAccountNum, tblBasicInfo.PostalAddress1, tblBasicInfo.PostalAddress2, tblBasicInfo.PostalCity, tblBasicInfo.PostalState, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.PostalZipCode, tblEmployees.LastFather & ' ' & tblEmployees.LastMother AS LastName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2Wages + tblF499R2W2.F499R2W2Commissions + tblF499R2W2.F499R2W2Allowances + tblF499R2W2.F499R2W2Tips AS Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.OperClosingDate, tblBasicInfo.PhoneNumber, tblF499R2W2.F499R2W2HealthCoverage, tblF499R2W2.F499R2W2Contributions, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2SaveDuplicate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            (tblPayrollGroups RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ((tblF499R2W2 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees ON tblF499R2W2.F499R2W2EmployeeID = tblEmployees.EmployeeID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo ON tblF499R2W2.EntityID = tblBasicInfo.EntityID) ON tblPayrollGroups.PayrollGroupID = tblEmployees.PayrollGroupID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (tblF499R2W2.F499R2W2ID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F499R2W2ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     tblF499R2W2.F499R2W2ID, tblF499R2W2.EntityID, tblF499R2W2.F499R2W2ControlNumber, tblF499R2W2.F499R2W2EmployeeID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblF499R2W2.F499R2W2DatePenStart, tblF499R2W2.F499R2W2CostPensionAnnuity, tblF499R2W2.F499R2W2Wages, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblF499R2W2.F499R2W2Commissions, tblF499R2W2.F499R2W2Allowances, tblF499R2W2.F499R2W2Tips, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblF499R2W2.F499R2W2ReimbursedExpenses, tblF499R2W2.F499R2W2TaxWithheld, tblF499R2W2.F499R2W2RetirementFund, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblF499R2W2.F499R2W2ContCODAPlans, tblF499R2W2.F483U5I4CktDdrOlbma, tblF499R2W2.F410W0R6ZmbKpnUnyAqhgptuz, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblF499R2W2.F499R2W2MedWagesTips, tblF499R2W2.F480X4N4XszGqoIexf, tblF499R2W2.F458F4L0AgbNqkNaqHxgTzpt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblF499R2W2.F402J6M5OhlGujZpsTmdw, tblF499R2W2.F489A8K3VwvDzeQU241, tblF499R2W2.ImportID, tblF499R2W2.GroupCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblF499R2W2.Efiled, tblF499R2W2.EfiledDate, tblF499R2W2.EfiledTime, tblF499R2W2.F414T4P7KzwPqlZxdjmkyj, tblEmployees.PayrollGroupID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblEmployees.IsActive, tblEmployees.SocialSecurityNo, tblEmployees.EmployeeNumber, tblEmployees.FirstName, tblEmployees.MiddleName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblEmployees.LastFather, tblEmployees.LastMother, tblEmployees.Address1, tblEmployees.Address2, tblEmployees.City, tblEmployees.State, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblEmployees.ZipCode, tblPayrollGroups.PayrollGroupName, tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblBasicInfo.EmployerAccountNum, tblBasicInfo.PostalAddress1, tblBasicInfo.PostalAddress2, tblBasicInfo.PostalCity, tblBasicInfo.PostalState, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblBasicInfo.PostalZipCode, tblEmployees.LastFather & ' ' & tblEmployees.LastMother AS LastName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblF499R2W2.F499R2W2Wages + tblF499R2W2.F499R2W2Commissions + tblF499R2W2.F499R2W2Allowances + tblF499R2W2.F499R2W2Tips AS Total,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                       tblBasicInfo.OperClosingDate, tblBasicInfo.PhoneNumber"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         (tblPayrollGroups RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ((tblF499R2W2 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblEmployees ON tblF499R2W2.F499R2W2EmployeeID = tblEmployees.EmployeeID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblBasicInfo ON tblF499R2W2.EntityID = tblBasicInfo.EntityID) ON tblPayrollGroups.PayrollGroupID = tblEmployees.PayrollGroupID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillbyForm(ByVal dataTable As dsClientData.tblRptF499R2W2DataTable, ByVal F499R2W2ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(F499R2W2ID,Integer)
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
        Public Overloads Overridable Function GetData(ByVal F499R2W2ID As Integer) As dsClientData.tblRptF499R2W2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(F499R2W2ID,Integer)
            Dim dataTable As dsClientData.tblRptF499R2W2DataTable = New dsClientData.tblRptF499R2W2DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAll(ByVal dataTable As dsClientData.tblRptF499R2W2DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
