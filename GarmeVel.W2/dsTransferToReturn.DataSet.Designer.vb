Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsTransferToReturn")>  _
Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet

    Private tabletblPayrollSettings As tblPayrollSettingsDataTable

    Private tabletblSummaryYear As tblSummaryYearDataTable

    Private tabletblSummary As tblSummaryDataTable

    Private tabletblPayrollDetail As tblPayrollDetailDataTable

    Private tabletblTransferLog As tblTransferLogDataTable

    Private tabletblPayrollValidation As tblPayrollValidationDataTable

        Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

        Public ReadOnly Property tblPayrollSettings() As tblPayrollSettingsDataTable
        Get
            Return Me.tabletblPayrollSettings
        End Get
    End Property

        Public ReadOnly Property tblSummaryYear() As tblSummaryYearDataTable
        Get
            Return Me.tabletblSummaryYear
        End Get
    End Property

        Public ReadOnly Property tblSummary() As tblSummaryDataTable
        Get
            Return Me.tabletblSummary
        End Get
    End Property

        Public ReadOnly Property tblPayrollDetail() As tblPayrollDetailDataTable
        Get
            Return Me.tabletblPayrollDetail
        End Get
    End Property

        Public ReadOnly Property tblTransferLog() As tblTransferLogDataTable
        Get
            Return Me.tabletblTransferLog
        End Get
    End Property

        Public ReadOnly Property tblPayrollValidation() As tblPayrollValidationDataTable
        Get
            Return Me.tabletblPayrollValidation
        End Get
    End Property

        Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsTransferToReturn = CType(MyBase.Clone,dsTransferToReturn)
        cln.InitVars
        Return cln
    End Function

        Friend Sub InitVars()
        Me.tabletblPayrollSettings = CType(MyBase.Tables("tblPayrollSettings"),tblPayrollSettingsDataTable)
        If (Not (Me.tabletblPayrollSettings) Is Nothing) Then
            Me.tabletblPayrollSettings.InitVars
        End If
        Me.tabletblSummaryYear = CType(MyBase.Tables("tblSummaryYear"),tblSummaryYearDataTable)
        If (Not (Me.tabletblSummaryYear) Is Nothing) Then
            Me.tabletblSummaryYear.InitVars
        End If
        Me.tabletblSummary = CType(MyBase.Tables("tblSummary"),tblSummaryDataTable)
        If (Not (Me.tabletblSummary) Is Nothing) Then
            Me.tabletblSummary.InitVars
        End If
        Me.tabletblPayrollDetail = CType(MyBase.Tables("tblPayrollDetail"),tblPayrollDetailDataTable)
        If (Not (Me.tabletblPayrollDetail) Is Nothing) Then
            Me.tabletblPayrollDetail.InitVars
        End If
        Me.tabletblTransferLog = CType(MyBase.Tables("tblTransferLog"),tblTransferLogDataTable)
        If (Not (Me.tabletblTransferLog) Is Nothing) Then
            Me.tabletblTransferLog.InitVars
        End If
        Me.tabletblPayrollValidation = CType(MyBase.Tables("tblPayrollValidation"),tblPayrollValidationDataTable)
        If (Not (Me.tabletblPayrollValidation) Is Nothing) Then
            Me.tabletblPayrollValidation.InitVars
        End If
    End Sub

        Private Sub InitClass()
        Me.DataSetName = "dsTransferToReturn"
        Me.EnforceConstraints = true
        Me.tabletblPayrollSettings = New tblPayrollSettingsDataTable()
        MyBase.Tables.Add(Me.tabletblPayrollSettings)
        Me.tabletblSummaryYear = New tblSummaryYearDataTable()
        MyBase.Tables.Add(Me.tabletblSummaryYear)
        Me.tabletblSummary = New tblSummaryDataTable()
        MyBase.Tables.Add(Me.tabletblSummary)
        Me.tabletblPayrollDetail = New tblPayrollDetailDataTable()
        MyBase.Tables.Add(Me.tabletblPayrollDetail)
        Me.tabletblTransferLog = New tblTransferLogDataTable()
        MyBase.Tables.Add(Me.tabletblTransferLog)
        Me.tabletblPayrollValidation = New tblPayrollValidationDataTable()
        MyBase.Tables.Add(Me.tabletblPayrollValidation)
    End Sub
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblPayrollSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayrollSettingsRow)

        Private columnEntityID As Global.System.Data.DataColumn
        Private columnMaxDisability As Global.System.Data.DataColumn
        Private columnMaxStateUnemployment As Global.System.Data.DataColumn
        Private columnMaxSocialSecurity As Global.System.Data.DataColumn
        Private columnMaxBonus As Global.System.Data.DataColumn
        Private columnRateDisability As Global.System.Data.DataColumn
        Private columnRateStateUnemployment As Global.System.Data.DataColumn
        Private columnRateSpecialAssesment As Global.System.Data.DataColumn
        Private columnRateSocialSecurity As Global.System.Data.DataColumn
        Private columnRateBonus As Global.System.Data.DataColumn
        Private columnRateMedicare As Global.System.Data.DataColumn
        Private columnMaxSocSecTaxWith As Global.System.Data.DataColumn
        Private columnMaxCODA As Global.System.Data.DataColumn
        Private columnMaxFederalUnemployment As Global.System.Data.DataColumn
        Private columnRateFederalUnemployment As Global.System.Data.DataColumn
        Private columnRateChauffer As Global.System.Data.DataColumn
        Private columnRateDisability_Employee As Global.System.Data.DataColumn
        Private columnRateDisability_Employer As Global.System.Data.DataColumn
        Private columnRateStateUnemployment_Employer As Global.System.Data.DataColumn
        Private columnRateFederalUnemployment_Employer As Global.System.Data.DataColumn
        Private columnRateSpecialAssesment_Employer As Global.System.Data.DataColumn
        Private columnRateSocialSecurity_Employee As Global.System.Data.DataColumn
        Private columnRateSocialSecurity_Employer As Global.System.Data.DataColumn
        Private columnRateBonus_Employer As Global.System.Data.DataColumn
        Private columnRateMedicare_Employee As Global.System.Data.DataColumn
        Private columnRateMedicare_Employer As Global.System.Data.DataColumn
        Private columnRateChauffer_Employee As Global.System.Data.DataColumn
        Private columnRateChauffer_Employer As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblPayrollSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

                Public ReadOnly Property MaxDisabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxDisability
            End Get
        End Property

                Public ReadOnly Property MaxStateUnemploymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxStateUnemployment
            End Get
        End Property

                Public ReadOnly Property MaxSocialSecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSocialSecurity
            End Get
        End Property

                Public ReadOnly Property MaxBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxBonus
            End Get
        End Property

                Public ReadOnly Property RateDisabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateDisability
            End Get
        End Property

                Public ReadOnly Property RateStateUnemploymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateStateUnemployment
            End Get
        End Property

                Public ReadOnly Property RateSpecialAssesmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSpecialAssesment
            End Get
        End Property

                Public ReadOnly Property RateSocialSecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSocialSecurity
            End Get
        End Property

                Public ReadOnly Property RateBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateBonus
            End Get
        End Property

                Public ReadOnly Property RateMedicareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateMedicare
            End Get
        End Property

                Public ReadOnly Property MaxSocSecTaxWithColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSocSecTaxWith
            End Get
        End Property

                Public ReadOnly Property MaxCODAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxCODA
            End Get
        End Property

                Public ReadOnly Property MaxFederalUnemploymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFederalUnemployment
            End Get
        End Property

                Public ReadOnly Property RateFederalUnemploymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateFederalUnemployment
            End Get
        End Property

                Public ReadOnly Property RateChaufferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateChauffer
            End Get
        End Property

                Public ReadOnly Property RateDisability_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateDisability_Employee
            End Get
        End Property

                Public ReadOnly Property RateDisability_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateDisability_Employer
            End Get
        End Property

                Public ReadOnly Property RateStateUnemployment_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateStateUnemployment_Employer
            End Get
        End Property

                Public ReadOnly Property RateFederalUnemployment_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateFederalUnemployment_Employer
            End Get
        End Property

                Public ReadOnly Property RateSpecialAssesment_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSpecialAssesment_Employer
            End Get
        End Property

                Public ReadOnly Property RateSocialSecurity_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSocialSecurity_Employee
            End Get
        End Property

                Public ReadOnly Property RateSocialSecurity_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSocialSecurity_Employer
            End Get
        End Property

                Public ReadOnly Property RateBonus_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateBonus_Employer
            End Get
        End Property

                Public ReadOnly Property RateMedicare_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateMedicare_Employee
            End Get
        End Property

                Public ReadOnly Property RateMedicare_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateMedicare_Employer
            End Get
        End Property

                Public ReadOnly Property RateChauffer_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateChauffer_Employee
            End Get
        End Property

                Public ReadOnly Property RateChauffer_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateChauffer_Employer
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblPayrollSettingsRow
            Get
                Return CType(Me.Rows(index),tblPayrollSettingsRow)
            End Get
        End Property

        Public Event tblPayrollSettingsRowChanging As tblPayrollSettingsRowChangeEventHandler

        Public Event tblPayrollSettingsRowChanged As tblPayrollSettingsRowChangeEventHandler

        Public Event tblPayrollSettingsRowDeleting As tblPayrollSettingsRowChangeEventHandler

        Public Event tblPayrollSettingsRowDeleted As tblPayrollSettingsRowChangeEventHandler

                Public Overloads Sub AddtblPayrollSettingsRow(ByVal row As tblPayrollSettingsRow)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblPayrollSettingsRow(ByVal EntityID As Integer, ByVal MaxDisability As Decimal, ByVal MaxStateUnemployment As Decimal, ByVal MaxSocialSecurity As Decimal, ByVal MaxBonus As Decimal, ByVal RateDisability As Double, ByVal RateStateUnemployment As Double, ByVal RateSpecialAssesment As Double, ByVal RateSocialSecurity As Double, ByVal RateBonus As Double, ByVal RateMedicare As Double, ByVal MaxSocSecTaxWith As Decimal, ByVal MaxCODA As Decimal, ByVal MaxFederalUnemployment As Decimal, ByVal RateFederalUnemployment As Integer, ByVal RateChauffer As Double, ByVal RateDisability_Employee As Double, ByVal RateDisability_Employer As Double, ByVal RateStateUnemployment_Employer As Double, ByVal RateFederalUnemployment_Employer As Double, ByVal RateSpecialAssesment_Employer As Double, ByVal RateSocialSecurity_Employee As Double, ByVal RateSocialSecurity_Employer As Double, ByVal RateBonus_Employer As Double, ByVal RateMedicare_Employee As Double, ByVal RateMedicare_Employer As Double, ByVal RateChauffer_Employee As Double, ByVal RateChauffer_Employer As Double) As tblPayrollSettingsRow
            Dim rowtblPayrollSettingsRow As tblPayrollSettingsRow = CType(Me.NewRow,tblPayrollSettingsRow)
            Dim columnValuesArray() As Object = New Object() {EntityID, MaxDisability, MaxStateUnemployment, MaxSocialSecurity, MaxBonus, RateDisability, RateStateUnemployment, RateSpecialAssesment, RateSocialSecurity, RateBonus, RateMedicare, MaxSocSecTaxWith, MaxCODA, MaxFederalUnemployment, RateFederalUnemployment, RateChauffer, RateDisability_Employee, RateDisability_Employer, RateStateUnemployment_Employer, RateFederalUnemployment_Employer, RateSpecialAssesment_Employer, RateSocialSecurity_Employee, RateSocialSecurity_Employer, RateBonus_Employer, RateMedicare_Employee, RateMedicare_Employer, RateChauffer_Employee, RateChauffer_Employer}
            rowtblPayrollSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPayrollSettingsRow)
            Return rowtblPayrollSettingsRow
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPayrollSettingsDataTable = CType(MyBase.Clone,tblPayrollSettingsDataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPayrollSettingsDataTable()
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblPayrollSettingsRow
        Inherits Global.System.Data.DataRow

    End Class


        Public Delegate Sub tblPayrollSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayrollSettingsRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblPayrollSettingsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblPayrollSettingsRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblPayrollSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblPayrollSettingsRow
            Get
                Return Me.eventRow
            End Get
        End Property

                Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblSummaryYearDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSummaryYearRow)

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSummaryYearRow
        Inherits Global.System.Data.DataRow

        Private tabletblSummaryYear As tblSummaryYearDataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSummaryYear = CType(Me.Table,tblSummaryYearDataTable)
        End Sub

                Public Property EmployeeCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryYear.EmployeeCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeCount' in table 'tblSummaryYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryYear.EmployeeCountColumn) = value
            End Set
        End Property

                Public Property SumWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryYear.SumWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumWages' in table 'tblSummaryYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryYear.SumWagesColumn) = value
            End Set
        End Property

                Public Property SumCommisions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryYear.SumCommisionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCommisions' in table 'tblSummaryYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryYear.SumCommisionsColumn) = value
            End Set
        End Property

                Public Property SumAllowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryYear.SumAllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumAllowances' in table 'tblSummaryYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryYear.SumAllowancesColumn) = value
            End Set
        End Property

                Public Property SumTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryYear.SumTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumTips' in table 'tblSummaryYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryYear.SumTipsColumn) = value
            End Set
        End Property

                Public Property SumSocSecTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryYear.SumSocSecTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumSocSecTax' in table 'tblSummaryYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryYear.SumSocSecTaxColumn) = value
            End Set
        End Property

                Public Property SumeMedTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryYear.SumeMedTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumeMedTax' in table 'tblSummaryYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryYear.SumeMedTaxColumn) = value
            End Set
        End Property
    End Class

        Public Delegate Sub tblSummaryYearRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSummaryYearRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblSummaryYearRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSummaryYearRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblSummaryYearRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblSummaryYearRow
            Get
                Return Me.eventRow
            End Get
        End Property

                Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSummaryRow)

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSummaryRow
        Inherits Global.System.Data.DataRow

        Private tabletblSummary As tblSummaryDataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSummary = CType(Me.Table,tblSummaryDataTable)
        End Sub

                Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.EmployeeIDColumn) = value
            End Set
        End Property

                Public Property Wages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.WagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.WagesColumn) = value
            End Set
        End Property

                Public Property Commissions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CommissionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commissions' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CommissionsColumn) = value
            End Set
        End Property

                Public Property Allowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.AllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowances' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.AllowancesColumn) = value
            End Set
        End Property

                Public Property Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.TipsColumn) = value
            End Set
        End Property

                Public Property ReimbursedExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.ReimbursedExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpenses' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.ReimbursedExpensesColumn) = value
            End Set
        End Property

                Public Property SalActNo324() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.SalActNo324Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNo324' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.SalActNo324Column) = value
            End Set
        End Property

                Public Property TaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.TaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheld' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.TaxWithheldColumn) = value
            End Set
        End Property

                Public Property SocSecTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.SocSecTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheld' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.SocSecTaxWithheldColumn) = value
            End Set
        End Property

                Public Property MedTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.MedTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheld' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.MedTaxWithheldColumn) = value
            End Set
        End Property

                Public Property ChaufferSS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.ChaufferSSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufferSS' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.ChaufferSSColumn) = value
            End Set
        End Property

                Public Property Disability() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.DisabilityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disability' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.DisabilityColumn) = value
            End Set
        End Property

                Public Property MedicalInsurance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.MedicalInsuranceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalInsurance' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.MedicalInsuranceColumn) = value
            End Set
        End Property

                Public Property ContCODAPlans() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.ContCODAPlansColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlans' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.ContCODAPlansColumn) = value
            End Set
        End Property

                Public Property RetirementFund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.RetirementFundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFund' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.RetirementFundColumn) = value
            End Set
        End Property

                Public Property OtherDeductions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.OtherDeductionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDeductions' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.OtherDeductionsColumn) = value
            End Set
        End Property
    End Class

        Public Delegate Sub tblSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSummaryRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblSummaryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSummaryRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblSummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property

                Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblPayrollDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayrollDetailRow)

        Private columnPayrollDetailID As Global.System.Data.DataColumn
        Private columnPayrollID As Global.System.Data.DataColumn
        Private columnEmployeeID As Global.System.Data.DataColumn
        Private columnWages As Global.System.Data.DataColumn
        Private columnCommissions As Global.System.Data.DataColumn
        Private columnAllowances As Global.System.Data.DataColumn
        Private columnTips As Global.System.Data.DataColumn
        Private columnReimbursedExpenses As Global.System.Data.DataColumn
        Private columnSalActNo324 As Global.System.Data.DataColumn
        Private columnTaxWithheld As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheld As Global.System.Data.DataColumn
        Private columnMedTaxWithheld As Global.System.Data.DataColumn
        Private columnChaufferSS As Global.System.Data.DataColumn
        Private columnChaufferTotalWeeks As Global.System.Data.DataColumn
        Private columnDisability As Global.System.Data.DataColumn
        Private columnMedicalInsurance As Global.System.Data.DataColumn
        Private columnContCODAPlans As Global.System.Data.DataColumn
        Private columnRetirementFund As Global.System.Data.DataColumn
        Private columnOtherDeductions As Global.System.Data.DataColumn
        Private columnImportID As Global.System.Data.DataColumn
        Private columnCreatedDateTime As Global.System.Data.DataColumn
        Private columnLastModifyDateTime As Global.System.Data.DataColumn
        Private columnPayrollTransfered As Global.System.Data.DataColumn
        Private columnPayrollTransferedDate As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblPayrollDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property PayrollDetailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollDetailID
            End Get
        End Property

                Public ReadOnly Property PayrollIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollID
            End Get
        End Property

                Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property

                Public ReadOnly Property WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWages
            End Get
        End Property

                Public ReadOnly Property CommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissions
            End Get
        End Property

                Public ReadOnly Property AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowances
            End Get
        End Property

                Public ReadOnly Property TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTips
            End Get
        End Property

                Public ReadOnly Property ReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpenses
            End Get
        End Property

                Public ReadOnly Property SalActNo324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324
            End Get
        End Property

                Public ReadOnly Property TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheld
            End Get
        End Property

                Public ReadOnly Property SocSecTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheld
            End Get
        End Property

                Public ReadOnly Property MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheld
            End Get
        End Property

                Public ReadOnly Property ChaufferSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufferSS
            End Get
        End Property

                Public ReadOnly Property ChaufferTotalWeeksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufferTotalWeeks
            End Get
        End Property

                Public ReadOnly Property DisabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisability
            End Get
        End Property

                Public ReadOnly Property MedicalInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicalInsurance
            End Get
        End Property

                Public ReadOnly Property ContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlans
            End Get
        End Property

                Public ReadOnly Property RetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFund
            End Get
        End Property

                Public ReadOnly Property OtherDeductionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDeductions
            End Get
        End Property

                Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property

                Public ReadOnly Property CreatedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedDateTime
            End Get
        End Property

                Public ReadOnly Property LastModifyDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastModifyDateTime
            End Get
        End Property

                Public ReadOnly Property PayrollTransferedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollTransfered
            End Get
        End Property

                Public ReadOnly Property PayrollTransferedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollTransferedDate
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblPayrollDetailRow
        Inherits Global.System.Data.DataRow

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayrollDetail = CType(Me.Table,tblPayrollDetailDataTable)
        End Sub

                Public Property PayrollDetailID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollDetail.PayrollDetailIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayrollDetailID' in table 'tblPayrollDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollDetail.PayrollDetailIDColumn) = value
            End Set
        End Property

                Public Property PayrollID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollDetail.PayrollIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayrollID' in table 'tblPayrollDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollDetail.PayrollIDColumn) = value
            End Set
        End Property

                Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollDetail.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID' in table 'tblPayrollDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollDetail.EmployeeIDColumn) = value
            End Set
        End Property

                Public Property Wages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollDetail.WagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'tblPayrollDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollDetail.WagesColumn) = value
            End Set
        End Property

    End Class


        Public Delegate Sub tblPayrollDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayrollDetailRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblPayrollDetailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblPayrollDetailRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblPayrollDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblPayrollDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property

                Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblTransferLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTransferLogRow)

        Private columnTransferID As Global.System.Data.DataColumn
        Private columnTransferReturn As Global.System.Data.DataColumn
        Private columnTransferTerm As Global.System.Data.DataColumn
        Private columnTransferDate As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblTransferLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property TransferIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferID
            End Get
        End Property

                Public ReadOnly Property TransferReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferReturn
            End Get
        End Property

                Public ReadOnly Property TransferTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferTerm
            End Get
        End Property

                Public ReadOnly Property TransferDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferDate
            End Get
        End Property

                Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblTransferLogRow
            Get
                Return CType(Me.Rows(index),tblTransferLogRow)
            End Get
        End Property

        Public Event tblTransferLogRowChanging As tblTransferLogRowChangeEventHandler

        Public Event tblTransferLogRowChanged As tblTransferLogRowChangeEventHandler

        Public Event tblTransferLogRowDeleting As tblTransferLogRowChangeEventHandler

        Public Event tblTransferLogRowDeleted As tblTransferLogRowChangeEventHandler

                Public Overloads Sub AddtblTransferLogRow(ByVal row As tblTransferLogRow)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblTransferLogRow(ByVal TransferReturn As String, ByVal TransferTerm As String, ByVal TransferDate As Date, ByVal EntityID As Integer) As tblTransferLogRow
            Dim rowtblTransferLogRow As tblTransferLogRow = CType(Me.NewRow,tblTransferLogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TransferReturn, TransferTerm, TransferDate, EntityID}
            rowtblTransferLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTransferLogRow)
            Return rowtblTransferLogRow
        End Function

                Public Function FindByTransferID(ByVal TransferID As Integer) As tblTransferLogRow
            Return CType(Me.Rows.Find(New Object() {TransferID}),tblTransferLogRow)
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTransferLogDataTable = CType(MyBase.Clone,tblTransferLogDataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTransferLogDataTable()
        End Function

                Friend Sub InitVars()
            Me.columnTransferID = MyBase.Columns("TransferID")
            Me.columnTransferReturn = MyBase.Columns("TransferReturn")
            Me.columnTransferTerm = MyBase.Columns("TransferTerm")
            Me.columnTransferDate = MyBase.Columns("TransferDate")
            Me.columnEntityID = MyBase.Columns("EntityID")
        End Sub

                Private Sub InitClass()
            Me.columnTransferID = New Global.System.Data.DataColumn("TransferID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferID)
            Me.columnTransferReturn = New Global.System.Data.DataColumn("TransferReturn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferReturn)
            Me.columnTransferTerm = New Global.System.Data.DataColumn("TransferTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferTerm)
            Me.columnTransferDate = New Global.System.Data.DataColumn("TransferDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferDate)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTransferID}, true))
            Me.columnTransferID.AutoIncrement = true
            Me.columnTransferID.AutoIncrementSeed = -1
            Me.columnTransferID.AutoIncrementStep = -1
            Me.columnTransferID.AllowDBNull = false
            Me.columnTransferID.Unique = true
        End Sub

                Public Function NewtblTransferLogRow() As tblTransferLogRow
            Return CType(Me.NewRow,tblTransferLogRow)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTransferLogRow(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTransferLogRow)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTransferLogRowChanged(Me, New tblTransferLogRowChangeEvent(CType(e.Row,tblTransferLogRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTransferLogRowChanging(Me, New tblTransferLogRowChangeEvent(CType(e.Row,tblTransferLogRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTransferLogRowDeleted(Me, New tblTransferLogRowChangeEvent(CType(e.Row,tblTransferLogRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTransferLogRowDeleting(Me, New tblTransferLogRowChangeEvent(CType(e.Row,tblTransferLogRow), e.Action))
        End Sub

                Public Sub RemovetblTransferLogRow(ByVal row As tblTransferLogRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

        Public Delegate Sub tblTransferLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTransferLogRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblTransferLogRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblTransferLogRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblTransferLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblTransferLogRow
            Get
                Return Me.eventRow
            End Get
        End Property

                Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblPayrollValidationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayrollValidationRow)

        Private columnFirstName As Global.System.Data.DataColumn
        Private columnMiddleName As Global.System.Data.DataColumn
        Private columnLastFather As Global.System.Data.DataColumn
        Private columnLastMother As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnEmployeeID As Global.System.Data.DataColumn
        Private columnFullName As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblPayrollValidation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property

                Public ReadOnly Property MiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleName
            End Get
        End Property

                Public ReadOnly Property LastFatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastFather
            End Get
        End Property

                Public ReadOnly Property LastMotherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMother
            End Get
        End Property

                Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

                Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property

                Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblPayrollValidationRow
            Get
                Return CType(Me.Rows(index),tblPayrollValidationRow)
            End Get
        End Property

        Public Event tblPayrollValidationRowChanging As tblPayrollValidationRowChangeEventHandler

        Public Event tblPayrollValidationRowChanged As tblPayrollValidationRowChangeEventHandler

        Public Event tblPayrollValidationRowDeleting As tblPayrollValidationRowChangeEventHandler

        Public Event tblPayrollValidationRowDeleted As tblPayrollValidationRowChangeEventHandler

                Public Overloads Sub AddtblPayrollValidationRow(ByVal row As tblPayrollValidationRow)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblPayrollValidationRow(ByVal FirstName As String, ByVal MiddleName As String, ByVal LastFather As String, ByVal LastMother As String, ByVal SocialSecurityNo As String, ByVal EmployeeID As Integer, ByVal FullName As String) As tblPayrollValidationRow
            Dim rowtblPayrollValidationRow As tblPayrollValidationRow = CType(Me.NewRow,tblPayrollValidationRow)
            Dim columnValuesArray() As Object = New Object() {FirstName, MiddleName, LastFather, LastMother, SocialSecurityNo, EmployeeID, FullName}
            rowtblPayrollValidationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPayrollValidationRow)
            Return rowtblPayrollValidationRow
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPayrollValidationDataTable = CType(MyBase.Clone,tblPayrollValidationDataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPayrollValidationDataTable()
        End Function

                Friend Sub InitVars()
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastFather = MyBase.Columns("LastFather")
            Me.columnLastMother = MyBase.Columns("LastMother")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnEmployeeID = MyBase.Columns("EmployeeID")
            Me.columnFullName = MyBase.Columns("FullName")
        End Sub

                Private Sub InitClass()
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnLastFather = New Global.System.Data.DataColumn("LastFather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastFather)
            Me.columnLastMother = New Global.System.Data.DataColumn("LastMother", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMother)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnEmployeeID = New Global.System.Data.DataColumn("EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeID)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
        End Sub

                Public Function NewtblPayrollValidationRow() As tblPayrollValidationRow
            Return CType(Me.NewRow,tblPayrollValidationRow)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPayrollValidationRow(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPayrollValidationRow)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPayrollValidationRowChanged(Me, New tblPayrollValidationRowChangeEvent(CType(e.Row,tblPayrollValidationRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPayrollValidationRowChanging(Me, New tblPayrollValidationRowChangeEvent(CType(e.Row,tblPayrollValidationRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPayrollValidationRowDeleted(Me, New tblPayrollValidationRowChangeEvent(CType(e.Row,tblPayrollValidationRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPayrollValidationRowDeleting(Me, New tblPayrollValidationRowChangeEvent(CType(e.Row,tblPayrollValidationRow), e.Action))
        End Sub

                Public Sub RemovetblPayrollValidationRow(ByVal row As tblPayrollValidationRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblPayrollValidationRow
        Inherits Global.System.Data.DataRow

        Private tabletblPayrollValidation As tblPayrollValidationDataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayrollValidation = CType(Me.Table,tblPayrollValidationDataTable)
        End Sub

                Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollValidation.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'tblPayrollValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollValidation.FirstNameColumn) = value
            End Set
        End Property

                Public Property MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollValidation.MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleName' in table 'tblPayrollValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollValidation.MiddleNameColumn) = value
            End Set
        End Property

                Public Property LastFather() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollValidation.LastFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFather' in table 'tblPayrollValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollValidation.LastFatherColumn) = value
            End Set
        End Property

                Public Property LastMother() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollValidation.LastMotherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMother' in table 'tblPayrollValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollValidation.LastMotherColumn) = value
            End Set
        End Property

                Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollValidation.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblPayrollValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollValidation.SocialSecurityNoColumn) = value
            End Set
        End Property

                Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollValidation.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID' in table 'tblPayrollValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollValidation.EmployeeIDColumn) = value
            End Set
        End Property

                Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollValidation.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'tblPayrollValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollValidation.FullNameColumn) = value
            End Set
        End Property
    End Class

        Public Delegate Sub tblPayrollValidationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayrollValidationRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblPayrollValidationRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblPayrollValidationRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblPayrollValidationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblPayrollValidationRow
            Get
                Return Me.eventRow
            End Get
        End Property

                Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
