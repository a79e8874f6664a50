Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsImport")>  _
Partial Public Class dsImport
    Inherits Global.System.Data.DataSet

    Private tableF499R2W2ImportLayout As F499R2W2ImportLayoutDataTable

    Private tabletblImportError As tblImportErrorDataTable

    Private tabletblImportLog As tblImportLogDataTable

        Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

        Public ReadOnly Property F499R2W2ImportLayout() As F499R2W2ImportLayoutDataTable
        Get
            Return Me.tableF499R2W2ImportLayout
        End Get
    End Property

        Public ReadOnly Property tblImportError() As tblImportErrorDataTable
        Get
            Return Me.tabletblImportError
        End Get
    End Property

        Public ReadOnly Property tblImportLog() As tblImportLogDataTable
        Get
            Return Me.tabletblImportLog
        End Get
    End Property

        Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsImport = CType(MyBase.Clone,dsImport)
        cln.InitVars
        Return cln
    End Function

        Friend Sub InitVars()
        Me.tableF499R2W2ImportLayout = CType(MyBase.Tables("F499R2W2ImportLayout"),F499R2W2ImportLayoutDataTable)
        If (Not (Me.tableF499R2W2ImportLayout) Is Nothing) Then
            Me.tableF499R2W2ImportLayout.InitVars
        End If
        Me.tabletblImportError = CType(MyBase.Tables("tblImportError"),tblImportErrorDataTable)
        If (Not (Me.tabletblImportError) Is Nothing) Then
            Me.tabletblImportError.InitVars
        End If
        Me.tabletblImportLog = CType(MyBase.Tables("tblImportLog"),tblImportLogDataTable)
        If (Not (Me.tabletblImportLog) Is Nothing) Then
            Me.tabletblImportLog.InitVars
        End If
    End Sub

        Private Sub InitClass()
        Me.DataSetName = "dsImport"
        Me.EnforceConstraints = true
        Me.tableF499R2W2ImportLayout = New F499R2W2ImportLayoutDataTable()
        MyBase.Tables.Add(Me.tableF499R2W2ImportLayout)
        Me.tabletblImportError = New tblImportErrorDataTable()
        MyBase.Tables.Add(Me.tabletblImportError)
        Me.tabletblImportLog = New tblImportLogDataTable()
        MyBase.Tables.Add(Me.tabletblImportLog)
    End Sub
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class F499R2W2ImportLayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of F499R2W2ImportLayoutRow)

        Private columnFirstName As Global.System.Data.DataColumn
        Private columnMiddleName As Global.System.Data.DataColumn
        Private columnLastFather As Global.System.Data.DataColumn
        Private columnLastMother As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnAddress1 As Global.System.Data.DataColumn
        Private columnAddress2 As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnState As Global.System.Data.DataColumn
        Private columnZipCode As Global.System.Data.DataColumn
        Private columnDatePenStart As Global.System.Data.DataColumn
        Private columnCostPensionAnnuity As Global.System.Data.DataColumn
        Private columnWages As Global.System.Data.DataColumn
        Private columnAllowances As Global.System.Data.DataColumn
        Private columnCommissions As Global.System.Data.DataColumn
        Private columnTips As Global.System.Data.DataColumn
        Private columnReimbursedExpenses As Global.System.Data.DataColumn
        Private columnTaxWithheld As Global.System.Data.DataColumn
        Private columnRetirementFund As Global.System.Data.DataColumn
        Private columnContCODAPlans As Global.System.Data.DataColumn
        Private columnSalActNo324 As Global.System.Data.DataColumn
        Private columnSocSecWages As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheld As Global.System.Data.DataColumn
        Private columnMedWagesTips As Global.System.Data.DataColumn
        Private columnMedTaxWithheld As Global.System.Data.DataColumn
        Private columnSocSecTips As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTips As Global.System.Data.DataColumn
        Private columnUncMedTaxTips As Global.System.Data.DataColumn
        Private columnGroupCode As Global.System.Data.DataColumn
        Private columnHealthCoverage As Global.System.Data.DataColumn
        Private columnContributions As Global.System.Data.DataColumn
        Private columnSaveDuplicate As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "F499R2W2ImportLayout"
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

                Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property

                Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property

                Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

                Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

                Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property

                Public ReadOnly Property DatePenStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePenStart
            End Get
        End Property

                Public ReadOnly Property CostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuity
            End Get
        End Property

                Public ReadOnly Property WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWages
            End Get
        End Property

                Public ReadOnly Property AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowances
            End Get
        End Property

                Public ReadOnly Property CommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissions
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

                Public ReadOnly Property TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheld
            End Get
        End Property

                Public ReadOnly Property RetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFund
            End Get
        End Property

                Public ReadOnly Property ContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlans
            End Get
        End Property

                Public ReadOnly Property SalActNo324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324
            End Get
        End Property

                Public ReadOnly Property SocSecWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWages
            End Get
        End Property

                Public ReadOnly Property SocSecTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheld
            End Get
        End Property

                Public ReadOnly Property MedWagesTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTips
            End Get
        End Property

                Public ReadOnly Property MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheld
            End Get
        End Property

                Public ReadOnly Property SocSecTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTips
            End Get
        End Property

                Public ReadOnly Property UncSocSecTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTips
            End Get
        End Property

                Public ReadOnly Property UncMedTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTips
            End Get
        End Property

                Public ReadOnly Property GroupCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupCode
            End Get
        End Property

                Public ReadOnly Property HealthCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverage
            End Get
        End Property

                Public ReadOnly Property ContributionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributions
            End Get
        End Property

                Public ReadOnly Property SaveDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveDuplicate
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As F499R2W2ImportLayoutRow
            Get
                Return CType(Me.Rows(index),F499R2W2ImportLayoutRow)
            End Get
        End Property

        Public Event F499R2W2ImportLayoutRowChanging As F499R2W2ImportLayoutRowChangeEventHandler

        Public Event F499R2W2ImportLayoutRowChanged As F499R2W2ImportLayoutRowChangeEventHandler

        Public Event F499R2W2ImportLayoutRowDeleting As F499R2W2ImportLayoutRowChangeEventHandler

        Public Event F499R2W2ImportLayoutRowDeleted As F499R2W2ImportLayoutRowChangeEventHandler

                Public Overloads Sub AddF499R2W2ImportLayoutRow(ByVal row As F499R2W2ImportLayoutRow)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddF499R2W2ImportLayoutRow(ByVal FirstName As String, ByVal MiddleName As String, ByVal LastFather As String, ByVal LastMother As String, ByVal SocialSecurityNo As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal ZipCode As String, ByVal DatePenStart As String, ByVal CostPensionAnnuity As String, ByVal Wages As String, ByVal Allowances As String, ByVal Commissions As String, ByVal Tips As String, ByVal ReimbursedExpenses As String, ByVal TaxWithheld As String, ByVal RetirementFund As String, ByVal ContCODAPlans As String, ByVal SalActNo324 As String, ByVal SocSecWages As String, ByVal SocSecTaxWithheld As String, ByVal MedWagesTips As String, ByVal MedTaxWithheld As String, ByVal SocSecTips As String, ByVal UncSocSecTaxTips As String, ByVal UncMedTaxTips As String, ByVal GroupCode As String, ByVal HealthCoverage As String, ByVal Contributions As String, ByVal SaveDuplicate As String) As F499R2W2ImportLayoutRow
            Dim rowF499R2W2ImportLayoutRow As F499R2W2ImportLayoutRow = CType(Me.NewRow,F499R2W2ImportLayoutRow)
            Dim columnValuesArray() As Object = New Object() {FirstName, MiddleName, LastFather, LastMother, SocialSecurityNo, Address1, Address2, City, State, ZipCode, DatePenStart, CostPensionAnnuity, Wages, Allowances, Commissions, Tips, ReimbursedExpenses, TaxWithheld, RetirementFund, ContCODAPlans, SalActNo324, SocSecWages, SocSecTaxWithheld, MedWagesTips, MedTaxWithheld, SocSecTips, UncSocSecTaxTips, UncMedTaxTips, GroupCode, HealthCoverage, Contributions, SaveDuplicate}
            rowF499R2W2ImportLayoutRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowF499R2W2ImportLayoutRow)
            Return rowF499R2W2ImportLayoutRow
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As F499R2W2ImportLayoutDataTable = CType(MyBase.Clone,F499R2W2ImportLayoutDataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New F499R2W2ImportLayoutDataTable()
        End Function

                Friend Sub InitVars()
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastFather = MyBase.Columns("LastFather")
            Me.columnLastMother = MyBase.Columns("LastMother")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnDatePenStart = MyBase.Columns("DatePenStart")
            Me.columnCostPensionAnnuity = MyBase.Columns("CostPensionAnnuity")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnAllowances = MyBase.Columns("Allowances")
            Me.columnCommissions = MyBase.Columns("Commissions")
            Me.columnTips = MyBase.Columns("Tips")
            Me.columnReimbursedExpenses = MyBase.Columns("ReimbursedExpenses")
            Me.columnTaxWithheld = MyBase.Columns("TaxWithheld")
            Me.columnRetirementFund = MyBase.Columns("RetirementFund")
            Me.columnContCODAPlans = MyBase.Columns("ContCODAPlans")
            Me.columnSalActNo324 = MyBase.Columns("SalActNo324")
            Me.columnSocSecWages = MyBase.Columns("SocSecWages")
            Me.columnSocSecTaxWithheld = MyBase.Columns("SocSecTaxWithheld")
            Me.columnMedWagesTips = MyBase.Columns("MedWagesTips")
            Me.columnMedTaxWithheld = MyBase.Columns("MedTaxWithheld")
            Me.columnSocSecTips = MyBase.Columns("SocSecTips")
            Me.columnUncSocSecTaxTips = MyBase.Columns("UncSocSecTaxTips")
            Me.columnUncMedTaxTips = MyBase.Columns("UncMedTaxTips")
            Me.columnGroupCode = MyBase.Columns("GroupCode")
            Me.columnHealthCoverage = MyBase.Columns("HealthCoverage")
            Me.columnContributions = MyBase.Columns("Contributions")
            Me.columnSaveDuplicate = MyBase.Columns("SaveDuplicate")
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class F499R2W2ImportLayoutRow
        Inherits Global.System.Data.DataRow

    End Class


        Public Delegate Sub F499R2W2ImportLayoutRowChangeEventHandler(ByVal sender As Object, ByVal e As F499R2W2ImportLayoutRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class F499R2W2ImportLayoutRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As F499R2W2ImportLayoutRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As F499R2W2ImportLayoutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As F499R2W2ImportLayoutRow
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
    Partial Public Class tblImportErrorDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportErrorRow)

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblImportErrorRow
        Inherits Global.System.Data.DataRow

        Private tabletblImportError As tblImportErrorDataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblImportError = CType(Me.Table,tblImportErrorDataTable)
        End Sub

                Public Property FirstNameFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.FirstNameFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstNameFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.FirstNameFlagColumn) = value
            End Set
        End Property

                Public Property MiddleNameFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.MiddleNameFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleNameFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.MiddleNameFlagColumn) = value
            End Set
        End Property

                Public Property LastFatherFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.LastFatherFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFatherFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.LastFatherFlagColumn) = value
            End Set
        End Property

                Public Property LastMotherFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.LastMotherFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMotherFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.LastMotherFlagColumn) = value
            End Set
        End Property

                Public Property SocialSecurityNoFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.SocialSecurityNoFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNoFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.SocialSecurityNoFlagColumn) = value
            End Set
        End Property

                Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.SocialSecurityNoColumn) = value
            End Set
        End Property

                Public Property Address1Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Address1FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Address1FlagColumn) = value
            End Set
        End Property

                Public Property Address2Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Address2FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Address2FlagColumn) = value
            End Set
        End Property

                Public Property CityFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.CityFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.CityFlagColumn) = value
            End Set
        End Property

                Public Property StateFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.StateFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.StateFlagColumn) = value
            End Set
        End Property

                Public Property ZipCodeFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.ZipCodeFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCodeFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.ZipCodeFlagColumn) = value
            End Set
        End Property

                Public Property DatePenStartFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.DatePenStartFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePenStartFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.DatePenStartFlagColumn) = value
            End Set
        End Property

                Public Property CostPensionAnnuityFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.CostPensionAnnuityFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuityFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.CostPensionAnnuityFlagColumn) = value
            End Set
        End Property

                Public Property WagesFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.WagesFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagesFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.WagesFlagColumn) = value
            End Set
        End Property

                Public Property AllowancesFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.AllowancesFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowancesFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.AllowancesFlagColumn) = value
            End Set
        End Property

                Public Property CommissionsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.CommissionsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionsFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.CommissionsFlagColumn) = value
            End Set
        End Property

                Public Property TipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.TipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.TipsFlagColumn) = value
            End Set
        End Property

                Public Property ReimbursedExpensesFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.ReimbursedExpensesFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpensesFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.ReimbursedExpensesFlagColumn) = value
            End Set
        End Property

                Public Property TaxWithheldFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.TaxWithheldFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheldFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.TaxWithheldFlagColumn) = value
            End Set
        End Property

                Public Property RetirementFundFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.RetirementFundFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFundFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.RetirementFundFlagColumn) = value
            End Set
        End Property

                Public Property ContCODAPlansFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.ContCODAPlansFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlansFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.ContCODAPlansFlagColumn) = value
            End Set
        End Property

                Public Property SalActNo324Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.SalActNo324FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNo324Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.SalActNo324FlagColumn) = value
            End Set
        End Property

                Public Property SocSecWagesFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.SocSecWagesFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWagesFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.SocSecWagesFlagColumn) = value
            End Set
        End Property

                Public Property SocSecTaxWithheldFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.SocSecTaxWithheldFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheldFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.SocSecTaxWithheldFlagColumn) = value
            End Set
        End Property

                Public Property MedWagesTipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.MedWagesTipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTipsFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.MedWagesTipsFlagColumn) = value
            End Set
        End Property

                Public Property MedTaxWithheldFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.MedTaxWithheldFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheldFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.MedTaxWithheldFlagColumn) = value
            End Set
        End Property

                Public Property SocSecTipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.SocSecTipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTipsFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.SocSecTipsFlagColumn) = value
            End Set
        End Property

                Public Property UncSocSecTaxTipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.UncSocSecTaxTipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTipsFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.UncSocSecTaxTipsFlagColumn) = value
            End Set
        End Property

                Public Property UncMedTaxTipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.UncMedTaxTipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTipsFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.UncMedTaxTipsFlagColumn) = value
            End Set
        End Property

                Public Property GroupCodeFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.GroupCodeFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupCodeFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.GroupCodeFlagColumn) = value
            End Set
        End Property

                Public Property LineNumber() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.LineNumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineNumber' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.LineNumberColumn) = value
            End Set
        End Property
    End Class

        Public Delegate Sub tblImportErrorRowChangeEventHandler(ByVal sender As Object, ByVal e As tblImportErrorRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblImportErrorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblImportErrorRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblImportErrorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblImportErrorRow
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
    Partial Public Class tblImportLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportLogRow)

        Private columnImportID As Global.System.Data.DataColumn
        Private columnImportType As Global.System.Data.DataColumn
        Private columnImportCount As Global.System.Data.DataColumn
        Private columnImportDateTime As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblImportLog"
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

                Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property

                Public ReadOnly Property ImportTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportType
            End Get
        End Property

                Public ReadOnly Property ImportCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportCount
            End Get
        End Property

                Public ReadOnly Property ImportDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportDateTime
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblImportLogRow
            Get
                Return CType(Me.Rows(index),tblImportLogRow)
            End Get
        End Property

        Public Event tblImportLogRowChanging As tblImportLogRowChangeEventHandler

        Public Event tblImportLogRowChanged As tblImportLogRowChangeEventHandler

        Public Event tblImportLogRowDeleting As tblImportLogRowChangeEventHandler

        Public Event tblImportLogRowDeleted As tblImportLogRowChangeEventHandler

                Public Overloads Sub AddtblImportLogRow(ByVal row As tblImportLogRow)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblImportLogRow(ByVal ImportType As String, ByVal ImportCount As Integer, ByVal ImportDateTime As Date) As tblImportLogRow
            Dim rowtblImportLogRow As tblImportLogRow = CType(Me.NewRow,tblImportLogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ImportType, ImportCount, ImportDateTime}
            rowtblImportLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblImportLogRow)
            Return rowtblImportLogRow
        End Function

                Public Function FindByImportID(ByVal ImportID As Integer) As tblImportLogRow
            Return CType(Me.Rows.Find(New Object() {ImportID}),tblImportLogRow)
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblImportLogDataTable = CType(MyBase.Clone,tblImportLogDataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblImportLogDataTable()
        End Function

                Friend Sub InitVars()
            Me.columnImportID = MyBase.Columns("ImportID")
            Me.columnImportType = MyBase.Columns("ImportType")
            Me.columnImportCount = MyBase.Columns("ImportCount")
            Me.columnImportDateTime = MyBase.Columns("ImportDateTime")
        End Sub

                Private Sub InitClass()
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnImportType = New Global.System.Data.DataColumn("ImportType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportType)
            Me.columnImportCount = New Global.System.Data.DataColumn("ImportCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportCount)
            Me.columnImportDateTime = New Global.System.Data.DataColumn("ImportDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportDateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnImportID}, true))
            Me.columnImportID.AutoIncrement = true
            Me.columnImportID.AutoIncrementSeed = -1
            Me.columnImportID.AutoIncrementStep = -1
            Me.columnImportID.AllowDBNull = false
            Me.columnImportID.Unique = true
        End Sub

                Public Function NewtblImportLogRow() As tblImportLogRow
            Return CType(Me.NewRow,tblImportLogRow)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblImportLogRow(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblImportLogRow)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblImportLogRowChanged(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblImportLogRowChanging(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblImportLogRowDeleted(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblImportLogRowDeleting(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub

                Public Sub RemovetblImportLogRow(ByVal row As tblImportLogRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

        Public Delegate Sub tblImportLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblImportLogRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblImportLogRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblImportLogRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblImportLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblImportLogRow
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
