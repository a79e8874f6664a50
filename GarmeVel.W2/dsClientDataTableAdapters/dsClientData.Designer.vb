Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblExportF499R2W2TableAdapter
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
            tableMapping.DataSetTable = "tblExportF499R2W2"
            tableMapping.ColumnMappings.Add("DatePenStart", "DatePenStart")
            tableMapping.ColumnMappings.Add("CostPensionAnnuity", "CostPensionAnnuity")
            tableMapping.ColumnMappings.Add("Wages", "Wages")
            tableMapping.ColumnMappings.Add("Commissions", "Commissions")
            tableMapping.ColumnMappings.Add("Allowances", "Allowances")
            tableMapping.ColumnMappings.Add("Tips", "Tips")
            tableMapping.ColumnMappings.Add("ReimbursedExpenses", "ReimbursedExpenses")
            tableMapping.ColumnMappings.Add("TaxWithheld", "TaxWithheld")
            tableMapping.ColumnMappings.Add("RetirementFund", "RetirementFund")
            tableMapping.ColumnMappings.Add("ContCODAPlans", "ContCODAPlans")
            tableMapping.ColumnMappings.Add("SocSecWages", "SocSecWages")
            tableMapping.ColumnMappings.Add("SocSecTaxWithheld", "SocSecTaxWithheld")
            tableMapping.ColumnMappings.Add("MedWagesTips", "MedWagesTips")
            tableMapping.ColumnMappings.Add("SocSecTips", "SocSecTips")
            tableMapping.ColumnMappings.Add("UncSocSecTaxTips", "UncSocSecTaxTips")
            tableMapping.ColumnMappings.Add("UncMedTaxTips", "UncMedTaxTips")
            tableMapping.ColumnMappings.Add("SalActNO324", "SalActNO324")
            tableMapping.ColumnMappings.Add("MedTaxWithheld", "MedTaxWithheld")
            tableMapping.ColumnMappings.Add("SocialSecurityNo", "SocialSecurityNo")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("MiddleName", "MiddleName")
            tableMapping.ColumnMappings.Add("LastFather", "LastFather")
            tableMapping.ColumnMappings.Add("LastMother", "LastMother")
            tableMapping.ColumnMappings.Add("Address1", "Address1")
            tableMapping.ColumnMappings.Add("Address2", "Address2")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("ZipCode", "ZipCode")
            tableMapping.ColumnMappings.Add("F499R2W2EmployeeID", "F499R2W2EmployeeID")
            tableMapping.ColumnMappings.Add("F499R2W2ControlNumber", "F499R2W2ControlNumber")
            tableMapping.ColumnMappings.Add("GroupCode", "GroupCode")
            tableMapping.ColumnMappings.Add("Efiled", "Efiled")
            tableMapping.ColumnMappings.Add("EfiledDate", "EfiledDate")
            tableMapping.ColumnMappings.Add("EfiledTime", "EfiledTime")
            tableMapping.ColumnMappings.Add("EmployeeID", "EmployeeID")
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            tableMapping.ColumnMappings.Add("PayrollGroupID", "PayrollGroupID")
            tableMapping.ColumnMappings.Add("IsActive", "IsActive")
            tableMapping.ColumnMappings.Add("EmployeeNumber", "EmployeeNumber")
            tableMapping.ColumnMappings.Add("Sex", "Sex")
            tableMapping.ColumnMappings.Add("LicenseNumber", "LicenseNumber")
            tableMapping.ColumnMappings.Add("IsDriver", "IsDriver")
            tableMapping.ColumnMappings.Add("CFSECode", "CFSECode")
            tableMapping.ColumnMappings.Add("ComputeDisability", "ComputeDisability")
            tableMapping.ColumnMappings.Add("FixedRate", "FixedRate")
            tableMapping.ColumnMappings.Add("FillingType", "FillingType")
            tableMapping.ColumnMappings.Add("ExemptionPercent", "ExemptionPercent")
            tableMapping.ColumnMappings.Add("ConcesionByDeductionOptional", "ConcesionByDeductionOptional")
            tableMapping.ColumnMappings.Add("SuplementaryRetirementPlan", "SuplementaryRetirementPlan")
            tableMapping.ColumnMappings.Add("PensionAmount", "PensionAmount")
            tableMapping.ColumnMappings.Add("CreatedDateTime", "CreatedDateTime")
            tableMapping.ColumnMappings.Add("LastModifyDateTime", "LastModifyDateTime")
            tableMapping.ColumnMappings.Add("ImportID", "ImportID")
            tableMapping.ColumnMappings.Add("B107", "B107")
            tableMapping.ColumnMappings.Add("IncomeTaxType", "IncomeTaxType1")
            tableMapping.ColumnMappings.Add("ExemptionType", "ExemptionType1")
            tableMapping.ColumnMappings.Add("NumberOfDependants", "NumberOfDependants1")
            tableMapping.ColumnMappings.Add("ConcesionByDeductionClass", "ConcesionByDeductionClass1")
            tableMapping.ColumnMappings.Add("ConcesionByDeductionType", "ConcesionByDeductionType1")
            tableMapping.ColumnMappings.Add("IsFederalEmp", "IsFederalEmp")
            tableMapping.ColumnMappings.Add("RetirementType", "RetirementType")
            tableMapping.ColumnMappings.Add("HealthCoverage", "HealthCoverage")
            tableMapping.ColumnMappings.Add("Contributions", "Contributions")
            tableMapping.ColumnMappings.Add("SaveDuplicate", "SaveDuplicate")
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
            Me._commandCollection(0).CommandText = "SELECT        tblF499R2W2.F499R2W2DatePenStart AS DatePenStart, tblF499R2W2.F499R2W2CostPensionAnnuity AS CostPensionAnnuity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2Wages AS Wages, tblF499R2W2.F499R2W2Commissions AS Commissions, tblF499R2W2.F499R2W2Allowances AS Allowances, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2Tips AS Tips, tblF499R2W2.F499R2W2ReimbursedExpenses AS ReimbursedExpenses, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2TaxWithheld AS TaxWithheld, tblF499R2W2.F499R2W2RetirementFund AS RetirementFund, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2ContCODAPlans AS ContCODAPlans, tblF499R2W2.F499R2W2SocSecWages AS SocSecWages, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2SocSecTaxWithheld AS SocSecTaxWithheld, tblF499R2W2.F499R2W2MedWagesTips AS MedWagesTips, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2SocSecTips AS SocSecTips, tblF499R2W2.F499R2W2UncSocSecTaxTips AS UncSocSecTaxTips, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2UncMedTaxTips AS UncMedTaxTips, tblF499R2W2.F499R2W2SalActNO324 AS SalActNO324, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2MedTaxWithheld AS MedTaxWithheld, tblF499R2W2.F499R2W2EmployeeID, tblF499R2W2.F499R2W2ControlNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.GroupCode, tblF499R2W2.Efiled, tblF499R2W2.EfiledDate, tblF499R2W2.EfiledTime, tblEmployees.EmployeeID, tblEmployees.EntityID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.PayrollGroupID, tblEmployees.SocialSecurityNo, tblEmployees.EmployeeNumber, tblEmployees.FirstName, tblEmployees.MiddleName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.LastFather, tblEmployees.LastMother, tblEmployees.Address1, tblEmployees.Address2, tblEmployees.City, tblEmployees.State, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.ZipCode, tblEmployees.Sex, tblEmployees.LicenseNumber, tblEmployees.IsDriver, tblEmployees.CFSECode, tblEmployees.ComputeDisability, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.IncomeTaxType, tblEmployees.FixedRate, tblEmployees.ExemptionType, tblEmployees.NumberOfDependants, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.ConcesionByDeductionClass, tblEmployees.ConcesionByDeductionType, tblEmployees.ConcesionByDeductionOptional, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.SuplementaryRetirementPlan, tblEmployees.CreatedDateTime, tblEmployees.LastModifyDateTime, tblEmployees.ImportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.ExemptionPercent, tblEmployees.FillingType, tblEmployees.PensionAmount, tblEmployees.IsActive, tblEmployees.B107, tblEmployees.IsFederalEmp, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees.RetirementType, tblF499R2W2.F499R2W2HealthCoverage AS HealthCoverage, tblF499R2W2.F499R2W2Contributions AS Contributions, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblF499R2W2.F499R2W2SaveDuplicate AS SaveDuplicate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            (tblPayrollGroups RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ((tblF499R2W2 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblEmployees ON tblF499R2W2.F499R2W2EmployeeID = tblEmployees.EmployeeID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo ON tblF499R2W2.EntityID = tblBasicInfo.EntityID) ON tblPayrollGroups.PayrollGroupID = tblEmployees.PayrollGroupID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (tblF499R2W2.EntityID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblExportF499R2W2DataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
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
    Public Class tblEmployeesNoW2TableAdapter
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
            tableMapping.DataSetTable = "tblEmployeesNoW2"
            tableMapping.ColumnMappings.Add("CompleteName", "CompleteName")
            tableMapping.ColumnMappings.Add("SocialSecurityNo", "SocialSecurityNo")
            tableMapping.ColumnMappings.Add("EmployeeID", "EmployeeID")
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
            Me._commandCollection(0).CommandText = "SELECT tblEmployees.LastFather + IIF(isnull(tblEmployees.LastMother), '', ' ' + tb"& _ 
                "lEmployees.LastMother) + ', ' + tblEmployees.FirstName + ' ' + iif(isnull(tblEmplo"& _ 
                "yees.MiddleName), '', tblEmployees.MiddleName + '.') AS CompleteName, tblEmployee"& _ 
                "s.SocialSecurityNo, tblEmployees.EmployeeID FROM (tblEmployees LEFT OUTER JOIN tb"& _ 
                "lF499R2W2 ON tblEmployees.EmployeeID = tblF499R2W2.F499R2W2EmployeeID) WHERE (tbl"& _ 
                "Employees.EntityID = ?) AND (tblF499R2W2.F499R2W2EmployeeID IS NULL) ORDER BY tbl"& _ 
                "Employees.SocialSecurityNo, tblEmployees.LastFather + IIF(isnull(tblEmployees.Las"& _ 
                "tMother), '', ' ' + tblEmployees.LastMother) + ', ' + tblEmployees.FirstName + ' '"& _ 
                " + iif(isnull(tblEmployees.MiddleName), '', tblEmployees.MiddleName + '.')"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblEmployeesNoW2DataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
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
    End Class
    
End Namespace
