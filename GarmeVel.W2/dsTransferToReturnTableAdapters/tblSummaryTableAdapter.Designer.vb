Option Strict Off
Option Explicit On

Namespace dsTransferToReturnTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblSummaryTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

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

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblSummary"
            tableMapping.ColumnMappings.Add("EmployeeID", "EmployeeID")
            tableMapping.ColumnMappings.Add("Wages", "Wages")
            tableMapping.ColumnMappings.Add("Commissions", "Commissions")
            tableMapping.ColumnMappings.Add("Allowances", "Allowances")
            tableMapping.ColumnMappings.Add("Tips", "Tips")
            tableMapping.ColumnMappings.Add("ReimbursedExpenses", "ReimbursedExpenses")
            tableMapping.ColumnMappings.Add("SalActNo324", "SalActNo324")
            tableMapping.ColumnMappings.Add("TaxWithheld", "TaxWithheld")
            tableMapping.ColumnMappings.Add("SocSecTaxWithheld", "SocSecTaxWithheld")
            tableMapping.ColumnMappings.Add("MedTaxWithheld", "MedTaxWithheld")
            tableMapping.ColumnMappings.Add("ChaufferSS", "ChaufferSS")
            tableMapping.ColumnMappings.Add("Disability", "Disability")
            tableMapping.ColumnMappings.Add("MedicalInsurance", "MedicalInsurance")
            tableMapping.ColumnMappings.Add("ContCODAPlans", "ContCODAPlans")
            tableMapping.ColumnMappings.Add("RetirementFund", "RetirementFund")
            tableMapping.ColumnMappings.Add("OtherDeductions", "OtherDeductions")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT tblPayrollDetail.EmployeeID, SUM(tblPayrollDetail.Wages) AS Wages, SUM(tblPayrollDetail.Commissions) AS Commissions, SUM(tblPayrollDetail.Allowances) AS Allowances, SUM(tblPayrollDetail.Tips) AS Tips, SUM(tblPayrollDetail.ReimbursedExpenses) AS ReimbursedExpenses, SUM(tblPayrollDetail.SalActNo324) AS SalActNo324, SUM(tblPayrollDetail.TaxWithheld) AS TaxWithheld, SUM(tblPayrollDetail.SocSecTaxWithheld) AS SocSecTaxWithheld, SUM(tblPayrollDetail.MedTaxWithheld) AS MedTaxWithheld, SUM(tblPayrollDetail.ChaufferSS) AS ChaufferSS, SUM(tblPayrollDetail.Disability) AS Disability, SUM(tblPayrollDetail.MedicalInsurance) AS MedicalInsurance, SUM(tblPayrollDetail.ContCODAPlans) AS ContCODAPlans, SUM(tblPayrollDetail.RetirementFund) AS RetirementFund, SUM(tblPayrollDetail.OtherDeductions) AS OtherDeductions FROM tblPayrollDetail INNER JOIN tblPayroll ON tblPayrollDetail.PayrollID = tblPayroll.PayrollID WHERE (tblPayroll.EntityID = ?) AND (tblPayroll.PayrollDate BETWEEN cdate(?) AND cdate(?)) AND (tblPayrollDetail.EmployeeID = ?) GROUP BY tblPayrollDetail.EmployeeID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayrollDate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PayrollDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayrollDate1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PayrollDate1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EmployeeID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EmployeeID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT tblPayrollDetail.EmployeeID, SUM(tblPayrollDetail.Wages) AS Wages, SUM(tblPayrollDetail.Commissions) AS Commissions, SUM(tblPayrollDetail.Allowances) AS Allowances, SUM(tblPayrollDetail.Tips) AS Tips, SUM(tblPayrollDetail.ReimbursedExpenses) AS ReimbursedExpenses, SUM(tblPayrollDetail.SalActNo324) AS SalActNo324, SUM(tblPayrollDetail.TaxWithheld) AS TaxWithheld, SUM(tblPayrollDetail.SocSecTaxWithheld) AS SocSecTaxWithheld, SUM(tblPayrollDetail.MedTaxWithheld) AS MedTaxWithheld, SUM(tblPayrollDetail.ChaufferSS) AS ChaufferSS, SUM(tblPayrollDetail.Disability) AS Disability, SUM(tblPayrollDetail.MedicalInsurance) AS MedicalInsurance, SUM(tblPayrollDetail.ContCODAPlans) AS ContCODAPlans, SUM(tblPayrollDetail.RetirementFund) AS RetirementFund, SUM(tblPayrollDetail.OtherDeductions) AS OtherDeductions FROM tblPayrollDetail INNER JOIN tblPayroll ON tblPayrollDetail.PayrollID = tblPayroll.PayrollID WHERE (tblPayroll.EntityID = ?) AND (tblPayroll.PayrollDate BETWEEN cdate(?) AND cdate(?)) GROUP BY tblPayrollDetail.EmployeeID"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayrollDate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PayrollDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PayrollDate1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PayrollDate1", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsTransferToReturn.tblSummaryDataTable, ByVal EntityID As Integer, ByVal PayrollDate As String, ByVal PayrollDate1 As String, ByVal EmployeeID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(EntityID,Integer)
            If (PayrollDate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PayrollDate,String)
            End If
            If (PayrollDate1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(PayrollDate1,String)
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(EmployeeID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function FillByPeriod(ByVal dataTable As dsTransferToReturn.tblSummaryDataTable, ByVal EntityID As Integer, ByVal PayrollDate As String, ByVal PayrollDate1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(EntityID,Integer)
            If (PayrollDate Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PayrollDate,String)
            End If
            If (PayrollDate1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(PayrollDate1,String)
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
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class tblPayrollSettingsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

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

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblPayrollSettings"
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            tableMapping.ColumnMappings.Add("MaxDisability", "MaxDisability")
            tableMapping.ColumnMappings.Add("MaxStateUnemployment", "MaxStateUnemployment")
            tableMapping.ColumnMappings.Add("MaxSocialSecurity", "MaxSocialSecurity")
            tableMapping.ColumnMappings.Add("MaxBonus", "MaxBonus")
            tableMapping.ColumnMappings.Add("RateDisability", "RateDisability")
            tableMapping.ColumnMappings.Add("RateStateUnemployment", "RateStateUnemployment")
            tableMapping.ColumnMappings.Add("RateSpecialAssesment", "RateSpecialAssesment")
            tableMapping.ColumnMappings.Add("RateSocialSecurity", "RateSocialSecurity")
            tableMapping.ColumnMappings.Add("RateBonus", "RateBonus")
            tableMapping.ColumnMappings.Add("RateMedicare", "RateMedicare")
            tableMapping.ColumnMappings.Add("MaxSocSecTaxWith", "MaxSocSecTaxWith")
            tableMapping.ColumnMappings.Add("MaxCODA", "MaxCODA")
            tableMapping.ColumnMappings.Add("MaxFederalUnemployment", "MaxFederalUnemployment")
            tableMapping.ColumnMappings.Add("RateFederalUnemployment", "RateFederalUnemployment")
            tableMapping.ColumnMappings.Add("RateChauffer", "RateChauffer")
            tableMapping.ColumnMappings.Add("RateDisability_Employee", "RateDisability_Employee")
            tableMapping.ColumnMappings.Add("RateDisability_Employer", "RateDisability_Employer")
            tableMapping.ColumnMappings.Add("RateStateUnemployment_Employer", "RateStateUnemployment_Employer")
            tableMapping.ColumnMappings.Add("RateFederalUnemployment_Employer", "RateFederalUnemployment_Employer")
            tableMapping.ColumnMappings.Add("RateSpecialAssesment_Employer", "RateSpecialAssesment_Employer")
            tableMapping.ColumnMappings.Add("RateSocialSecurity_Employee", "RateSocialSecurity_Employee")
            tableMapping.ColumnMappings.Add("RateSocialSecurity_Employer", "RateSocialSecurity_Employer")
            tableMapping.ColumnMappings.Add("RateBonus_Employer", "RateBonus_Employer")
            tableMapping.ColumnMappings.Add("RateMedicare_Employee", "RateMedicare_Employee")
            tableMapping.ColumnMappings.Add("RateMedicare_Employer", "RateMedicare_Employer")
            tableMapping.ColumnMappings.Add("RateChauffer_Employee", "RateChauffer_Employee")
            tableMapping.ColumnMappings.Add("RateChauffer_Employer", "RateChauffer_Employer")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT * FROM tblPayrollSettings WHERE (EntityID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsTransferToReturn.tblPayrollSettingsDataTable, ByVal EntityID As Integer) As Integer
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
