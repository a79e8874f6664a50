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
    Public Class tblF499R2W2_NoCorrTableAdapter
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
            tableMapping.DataSetTable = "tblF499R2W2_NoCorr"
            tableMapping.ColumnMappings.Add("EmployeeID", "EmployeeID")
            tableMapping.ColumnMappings.Add("SocialSecurityNo", "SocialSecurityNo")
            tableMapping.ColumnMappings.Add("CompleteName", "CompleteName")
            tableMapping.ColumnMappings.Add("F499R2W2ControlNumber", "F499R2W2ControlNumber")
            tableMapping.ColumnMappings.Add("F499R2W2ID", "F499R2W2ID")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("MiddleName", "MiddleName")
            tableMapping.ColumnMappings.Add("LastFather", "LastFather")
            tableMapping.ColumnMappings.Add("LastMother", "LastMother")
            tableMapping.ColumnMappings.Add("Address1", "Address1")
            tableMapping.ColumnMappings.Add("Address2", "Address2")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("ZipCode", "ZipCode")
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
            tableMapping.ColumnMappings.Add("F414T4P7KzwPqlZxdjmkyj", "F414T4P7KzwPqlZxdjmkyj")
            tableMapping.ColumnMappings.Add("OperClosingDate", "OperClosingDate")
            tableMapping.ColumnMappings.Add("TaxYear", "TaxYear")
            tableMapping.ColumnMappings.Add("F499R2W2HealthCoverage", "F499R2W2HealthCoverage")
            tableMapping.ColumnMappings.Add("F499R2W2Contributions", "F499R2W2Contributions")
            tableMapping.ColumnMappings.Add("F499R2W2SaveDuplicate", "F499R2W2SaveDuplicate")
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
            Me._commandCollection(0).CommandText = "SELECT        tblEmployees.EmployeeID, tblEmployees.SocialSecurityNo, tblEmployees"& _ 
                ".LastFather + IIF(isnull(tblEmployees.LastMother), '', ' ' + tblEmployees.LastMot"& _ 
                "her) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         + ', ' + tblEmployees.FirstName + ' ' + iif(isnull(tblEmployees.Mi"& _ 
                "ddleName), '', tblEmployees.MiddleName + '.') AS CompleteName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            tblF499R2W2.F499R2W2ControlNumber, tblF499R2W2.F499R2W2ID, tblEmployees"& _ 
                ".FirstName, tblEmployees.MiddleName, tblEmployees.LastFather, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "               tblEmployees.LastMother, tblEmployees.Address1, tblEmployees.Address"& _ 
                "2, tblEmployees.City, tblEmployees.State, tblEmployees.ZipCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            tblF499R2W2.F499R2W2DatePenStart, tblF499R2W2.F499R2W2CostPensionAnnuit"& _ 
                "y, tblF499R2W2.F499R2W2Wages, tblF499R2W2.F499R2W2Commissions, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            tblF499R2W2.F499R2W2Allowances, tblF499R2W2.F499R2W2Tips, tblF499R2W2.F"& _ 
                "499R2W2ReimbursedExpenses, tblF499R2W2.F499R2W2TaxWithheld, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            tblF499R2W2.F499R2W2RetirementFund, tblF499R2W2.F499R2W2ContCODAPlans,"& _ 
                " tblF499R2W2.F483U5I4CktDdrOlbma, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            tblF499R2W2.F410W0R6ZmbKpnUnyAqhgptuz, tblF499R2W2.F499R2W2MedWagesTips"& _ 
                ", tblF499R2W2.F480X4N4XszGqoIexf, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            tblF499R2W2.F458F4L0AgbNqkNaqHxgTzpt, tblF499R2W2.F402J6M5OhlGujZpsTmdw,"& _ 
                " tblF499R2W2.F489A8K3VwvDzeQU241, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            tblF499R2W2.F414T4P7KzwPqlZxdjmkyj, tblBasicInfo.OperClosingDate, tblBa"& _ 
                "sicInfo.TaxYear, tblF499R2W2.F499R2W2HealthCoverage, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            tblF499R2W2.F499R2W2Contributions, tblF499R2W2.F499R2W2SaveDuplicate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     "& _ 
                "       (((tblF499R2W2 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblEmployees ON tblF4"& _ 
                "99R2W2.F499R2W2EmployeeID = tblEmployees.EmployeeID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "                 tblBasicInfo ON tblEmployees.EntityID = tblBasicInfo.EntityID) LEFT"& _ 
                " OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF499R2cW2c ON tblF499R2W2.F499R2W2ID = tbl"& _ 
                "F499R2cW2c.F499R2W2ID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblEmployees.EntityID = ?) AND (tblF499R2cW2c.F"& _ 
                "499R2cW2cID IS NULL) AND (tblF499R2W2.Efiled = - 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF499R2W2_NoCorrDataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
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
        Public Overloads Overridable Function GetData(ByVal EntityID As Global.System.Nullable(Of Integer)) As dsClientData.tblF499R2W2_NoCorrDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (EntityID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dsClientData.tblF499R2W2_NoCorrDataTable = New dsClientData.tblF499R2W2_NoCorrDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
