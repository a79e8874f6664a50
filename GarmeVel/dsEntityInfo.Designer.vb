Option Strict Off
Option Explicit On

''' <summary>
''' The company file's entity tables: tblBasicInfo (row 0 is the company), tblControlNumbers, the count
''' queries of the main menu and the two code lists of the company wizard.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>
Partial Public Class dsEntityInfo
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsEntityInfo"
        Me.Tables.Add(New tblBasicInfoDataTable)
        Me.Tables.Add(New tblControlNumbersDataTable)
        Me.Tables.Add(New tblW2FormsCountDataTable)
        Me.Tables.Add(New tblW2cFormsCountDataTable)
        Me.Tables.Add(New tblF4806CountDataTable)
        Me.Tables.Add(New tblF4807CCountDataTable)
        Me.Tables.Add(New tblF4807DCountDataTable)
        Me.Tables.Add(New EmployerCodeDataTable)
        Me.Tables.Add(New PreparerCodeDataTable)
    End Sub

    Public ReadOnly Property tblBasicInfo() As tblBasicInfoDataTable
        Get
            Return CType(Me.Tables("tblBasicInfo"), tblBasicInfoDataTable)
        End Get
    End Property

    Public ReadOnly Property tblControlNumbers() As tblControlNumbersDataTable
        Get
            Return CType(Me.Tables("tblControlNumbers"), tblControlNumbersDataTable)
        End Get
    End Property

    Public ReadOnly Property tblW2FormsCount() As tblW2FormsCountDataTable
        Get
            Return CType(Me.Tables("tblW2FormsCount"), tblW2FormsCountDataTable)
        End Get
    End Property

    Public ReadOnly Property tblW2cFormsCount() As tblW2cFormsCountDataTable
        Get
            Return CType(Me.Tables("tblW2cFormsCount"), tblW2cFormsCountDataTable)
        End Get
    End Property

    Public ReadOnly Property tblF4806Count() As tblF4806CountDataTable
        Get
            Return CType(Me.Tables("tblF4806Count"), tblF4806CountDataTable)
        End Get
    End Property

    Public ReadOnly Property tblF4807CCount() As tblF4807CCountDataTable
        Get
            Return CType(Me.Tables("tblF4807CCount"), tblF4807CCountDataTable)
        End Get
    End Property

    Public ReadOnly Property tblF4807DCount() As tblF4807DCountDataTable
        Get
            Return CType(Me.Tables("tblF4807DCount"), tblF4807DCountDataTable)
        End Get
    End Property

    Public ReadOnly Property EmployerCode() As EmployerCodeDataTable
        Get
            Return CType(Me.Tables("EmployerCode"), EmployerCodeDataTable)
        End Get
    End Property

    Public ReadOnly Property PreparerCode() As PreparerCodeDataTable
        Get
            Return CType(Me.Tables("PreparerCode"), PreparerCodeDataTable)
        End Get
    End Property

    Partial Public Class tblBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBasicInfoRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblBasicInfo"
            Me.Columns.Add("EntityID", GetType(System.Int32))
            Me.Columns.Add("CompanyName", GetType(System.String))
            Me.Columns.Add("BusinessName", GetType(System.String))
            Me.Columns.Add("CompanyIDNumber", GetType(System.String))
            Me.Columns.Add("EmployerAccountNum", GetType(System.String))
            Me.Columns.Add("ChofferAccountNum", GetType(System.String))
            Me.Columns.Add("PostalAddress1", GetType(System.String))
            Me.Columns.Add("PostalAddress2", GetType(System.String))
            Me.Columns.Add("PostalCity", GetType(System.String))
            Me.Columns.Add("PostalState", GetType(System.String))
            Me.Columns.Add("PostalZipCode", GetType(System.String))
            Me.Columns.Add("PhysicalAddress1", GetType(System.String))
            Me.Columns.Add("PhysicalAddress2", GetType(System.String))
            Me.Columns.Add("PhysicalCity", GetType(System.String))
            Me.Columns.Add("PhysicalState", GetType(System.String))
            Me.Columns.Add("PhysicalZipCode", GetType(System.String))
            Me.Columns.Add("PhoneNumber", GetType(System.String))
            Me.Columns.Add("TypeofBusiness", GetType(System.Int32))
            Me.Columns.Add("IndustrialCode", GetType(System.String))
            Me.Columns.Add("ContactPerson", GetType(System.String))
            Me.Columns.Add("ContactPhone", GetType(System.String))
            Me.Columns.Add("ContactEmail", GetType(System.String))
            Me.Columns.Add("SpecialistNumber", GetType(System.String))
            Me.Columns.Add("PINSocSec", GetType(System.String))
            Me.Columns.Add("TypeOfDepositor", GetType(System.Int32))
            Me.Columns.Add("OperClosingDate", GetType(System.String))
            Me.Columns.Add("ClosingBussInd", GetType(System.Boolean)).DefaultValue = False
            Me.Columns.Add("MethodOfNotification", GetType(System.Int32))
            Me.Columns.Add("ResubIndicator", GetType(System.Int32))
            Me.Columns.Add("ResubWFID", GetType(System.String))
            Me.Columns.Add("ResubIndicatorCorr", GetType(System.Int32))
            Me.Columns.Add("ResubWFIDCorr", GetType(System.String))
            Me.Columns.Add("TaxYear", GetType(System.String))
            Me.Columns.Add("PayrollType", GetType(System.Int32))
            Me.Columns.Add("PreparerCode", GetType(System.String)).DefaultValue = ""
            Me.Columns.Add("EmployerCode", GetType(System.String)).DefaultValue = ""
            Me.Columns.Add("AccessCode", GetType(System.String))
            Me.Columns.Add("CompanyPostalAddress1", GetType(System.String))
            Me.Columns.Add("CompanyPostalAddress2", GetType(System.String))
            Me.Columns.Add("CompanyPostalCity", GetType(System.String))
            Me.Columns.Add("CompanyPostalState", GetType(System.String))
            Me.Columns.Add("CompanyPostalZip", GetType(System.String))
            Me.Columns.Add("CompanyPhysicalAddress1", GetType(System.String))
            Me.Columns.Add("CompanyPhysicalAddress2", GetType(System.String))
            Me.Columns.Add("CompanyPhysicalCity", GetType(System.String))
            Me.Columns.Add("CompanyPhysicalState", GetType(System.String))
            Me.Columns.Add("CompanyPhysicalZip", GetType(System.String))
            Me.Columns.Add("CompanyPhone", GetType(System.String))
            Me.Columns.Add("CompanyTypeofBusiness", GetType(System.Int32))
            Me.Columns.Add("CompanyTaxYear", GetType(System.String))
            Me.Columns.Add("CompanyIndustrialCode", GetType(System.String))
            Me.Columns.Add("CreatedBy", GetType(System.Int32))
            Me.Columns.Add("CreatedDateTime", GetType(System.DateTime))
            Me.Columns.Add("CompanyPIN", GetType(System.String))
            Me.Columns.Add("CompanyMuninID", GetType(System.Int32))
            Me.Columns.Add("CompanyBankAcct", GetType(System.String))
            Me.Columns.Add("FormType", GetType(System.Int16))
            Me.Columns.Add("EFInternetOnly", GetType(System.Boolean)).DefaultValue = False
            Me.Columns.Add("CreatedIn511", GetType(System.Boolean)).DefaultValue = False
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("EntityID")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblBasicInfoRow
            Get
                Return CType(Me.Rows(index), tblBasicInfoRow)
            End Get
        End Property

        Public Function NewtblBasicInfoRow() As tblBasicInfoRow
            Return CType(Me.NewRow, tblBasicInfoRow)
        End Function

        Public Sub AddtblBasicInfoRow(ByVal row As tblBasicInfoRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBasicInfoDataTable
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBasicInfoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBasicInfoRow)
        End Function
    End Class

    Partial Public Class tblBasicInfoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property EntityID() As Integer
            Get
                If Me.IsNull("EntityID") Then Return 0
                Return CType(Me("EntityID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EntityID") = value
            End Set
        End Property

        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull("EntityID")
        End Function
        Public Sub SetEntityIDNull()
            Me("EntityID") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyName() As String
            Get
                If Me.IsNull("CompanyName") Then Return ""
                Return CType(Me("CompanyName"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyName") = value
            End Set
        End Property

        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull("CompanyName")
        End Function
        Public Sub SetCompanyNameNull()
            Me("CompanyName") = Global.System.Convert.DBNull
        End Sub

        Public Property BusinessName() As String
            Get
                If Me.IsNull("BusinessName") Then Return ""
                Return CType(Me("BusinessName"), String)
            End Get
            Set(ByVal value As String)
                Me("BusinessName") = value
            End Set
        End Property

        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull("BusinessName")
        End Function
        Public Sub SetBusinessNameNull()
            Me("BusinessName") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyIDNumber() As String
            Get
                If Me.IsNull("CompanyIDNumber") Then Return ""
                Return CType(Me("CompanyIDNumber"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyIDNumber") = value
            End Set
        End Property

        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull("CompanyIDNumber")
        End Function
        Public Sub SetCompanyIDNumberNull()
            Me("CompanyIDNumber") = Global.System.Convert.DBNull
        End Sub

        Public Property EmployerAccountNum() As String
            Get
                If Me.IsNull("EmployerAccountNum") Then Return ""
                Return CType(Me("EmployerAccountNum"), String)
            End Get
            Set(ByVal value As String)
                Me("EmployerAccountNum") = value
            End Set
        End Property

        Public Function IsEmployerAccountNumNull() As Boolean
            Return Me.IsNull("EmployerAccountNum")
        End Function
        Public Sub SetEmployerAccountNumNull()
            Me("EmployerAccountNum") = Global.System.Convert.DBNull
        End Sub

        Public Property ChofferAccountNum() As String
            Get
                If Me.IsNull("ChofferAccountNum") Then Return ""
                Return CType(Me("ChofferAccountNum"), String)
            End Get
            Set(ByVal value As String)
                Me("ChofferAccountNum") = value
            End Set
        End Property

        Public Function IsChofferAccountNumNull() As Boolean
            Return Me.IsNull("ChofferAccountNum")
        End Function
        Public Sub SetChofferAccountNumNull()
            Me("ChofferAccountNum") = Global.System.Convert.DBNull
        End Sub

        Public Property PostalAddress1() As String
            Get
                If Me.IsNull("PostalAddress1") Then Return ""
                Return CType(Me("PostalAddress1"), String)
            End Get
            Set(ByVal value As String)
                Me("PostalAddress1") = value
            End Set
        End Property

        Public Function IsPostalAddress1Null() As Boolean
            Return Me.IsNull("PostalAddress1")
        End Function
        Public Sub SetPostalAddress1Null()
            Me("PostalAddress1") = Global.System.Convert.DBNull
        End Sub

        Public Property PostalAddress2() As String
            Get
                If Me.IsNull("PostalAddress2") Then Return ""
                Return CType(Me("PostalAddress2"), String)
            End Get
            Set(ByVal value As String)
                Me("PostalAddress2") = value
            End Set
        End Property

        Public Function IsPostalAddress2Null() As Boolean
            Return Me.IsNull("PostalAddress2")
        End Function
        Public Sub SetPostalAddress2Null()
            Me("PostalAddress2") = Global.System.Convert.DBNull
        End Sub

        Public Property PostalCity() As String
            Get
                If Me.IsNull("PostalCity") Then Return ""
                Return CType(Me("PostalCity"), String)
            End Get
            Set(ByVal value As String)
                Me("PostalCity") = value
            End Set
        End Property

        Public Function IsPostalCityNull() As Boolean
            Return Me.IsNull("PostalCity")
        End Function
        Public Sub SetPostalCityNull()
            Me("PostalCity") = Global.System.Convert.DBNull
        End Sub

        Public Property PostalState() As String
            Get
                If Me.IsNull("PostalState") Then Return ""
                Return CType(Me("PostalState"), String)
            End Get
            Set(ByVal value As String)
                Me("PostalState") = value
            End Set
        End Property

        Public Function IsPostalStateNull() As Boolean
            Return Me.IsNull("PostalState")
        End Function
        Public Sub SetPostalStateNull()
            Me("PostalState") = Global.System.Convert.DBNull
        End Sub

        Public Property PostalZipCode() As String
            Get
                If Me.IsNull("PostalZipCode") Then Return ""
                Return CType(Me("PostalZipCode"), String)
            End Get
            Set(ByVal value As String)
                Me("PostalZipCode") = value
            End Set
        End Property

        Public Function IsPostalZipCodeNull() As Boolean
            Return Me.IsNull("PostalZipCode")
        End Function
        Public Sub SetPostalZipCodeNull()
            Me("PostalZipCode") = Global.System.Convert.DBNull
        End Sub

        Public Property PhysicalAddress1() As String
            Get
                If Me.IsNull("PhysicalAddress1") Then Return ""
                Return CType(Me("PhysicalAddress1"), String)
            End Get
            Set(ByVal value As String)
                Me("PhysicalAddress1") = value
            End Set
        End Property

        Public Function IsPhysicalAddress1Null() As Boolean
            Return Me.IsNull("PhysicalAddress1")
        End Function
        Public Sub SetPhysicalAddress1Null()
            Me("PhysicalAddress1") = Global.System.Convert.DBNull
        End Sub

        Public Property PhysicalAddress2() As String
            Get
                If Me.IsNull("PhysicalAddress2") Then Return ""
                Return CType(Me("PhysicalAddress2"), String)
            End Get
            Set(ByVal value As String)
                Me("PhysicalAddress2") = value
            End Set
        End Property

        Public Function IsPhysicalAddress2Null() As Boolean
            Return Me.IsNull("PhysicalAddress2")
        End Function
        Public Sub SetPhysicalAddress2Null()
            Me("PhysicalAddress2") = Global.System.Convert.DBNull
        End Sub

        Public Property PhysicalCity() As String
            Get
                If Me.IsNull("PhysicalCity") Then Return ""
                Return CType(Me("PhysicalCity"), String)
            End Get
            Set(ByVal value As String)
                Me("PhysicalCity") = value
            End Set
        End Property

        Public Function IsPhysicalCityNull() As Boolean
            Return Me.IsNull("PhysicalCity")
        End Function
        Public Sub SetPhysicalCityNull()
            Me("PhysicalCity") = Global.System.Convert.DBNull
        End Sub

        Public Property PhysicalState() As String
            Get
                If Me.IsNull("PhysicalState") Then Return ""
                Return CType(Me("PhysicalState"), String)
            End Get
            Set(ByVal value As String)
                Me("PhysicalState") = value
            End Set
        End Property

        Public Function IsPhysicalStateNull() As Boolean
            Return Me.IsNull("PhysicalState")
        End Function
        Public Sub SetPhysicalStateNull()
            Me("PhysicalState") = Global.System.Convert.DBNull
        End Sub

        Public Property PhysicalZipCode() As String
            Get
                If Me.IsNull("PhysicalZipCode") Then Return ""
                Return CType(Me("PhysicalZipCode"), String)
            End Get
            Set(ByVal value As String)
                Me("PhysicalZipCode") = value
            End Set
        End Property

        Public Function IsPhysicalZipCodeNull() As Boolean
            Return Me.IsNull("PhysicalZipCode")
        End Function
        Public Sub SetPhysicalZipCodeNull()
            Me("PhysicalZipCode") = Global.System.Convert.DBNull
        End Sub

        Public Property PhoneNumber() As String
            Get
                If Me.IsNull("PhoneNumber") Then Return ""
                Return CType(Me("PhoneNumber"), String)
            End Get
            Set(ByVal value As String)
                Me("PhoneNumber") = value
            End Set
        End Property

        Public Function IsPhoneNumberNull() As Boolean
            Return Me.IsNull("PhoneNumber")
        End Function
        Public Sub SetPhoneNumberNull()
            Me("PhoneNumber") = Global.System.Convert.DBNull
        End Sub

        Public Property TypeofBusiness() As Integer
            Get
                If Me.IsNull("TypeofBusiness") Then Return 0
                Return CType(Me("TypeofBusiness"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TypeofBusiness") = value
            End Set
        End Property

        Public Function IsTypeofBusinessNull() As Boolean
            Return Me.IsNull("TypeofBusiness")
        End Function
        Public Sub SetTypeofBusinessNull()
            Me("TypeofBusiness") = Global.System.Convert.DBNull
        End Sub

        Public Property IndustrialCode() As String
            Get
                If Me.IsNull("IndustrialCode") Then Return ""
                Return CType(Me("IndustrialCode"), String)
            End Get
            Set(ByVal value As String)
                Me("IndustrialCode") = value
            End Set
        End Property

        Public Function IsIndustrialCodeNull() As Boolean
            Return Me.IsNull("IndustrialCode")
        End Function
        Public Sub SetIndustrialCodeNull()
            Me("IndustrialCode") = Global.System.Convert.DBNull
        End Sub

        Public Property ContactPerson() As String
            Get
                If Me.IsNull("ContactPerson") Then Return ""
                Return CType(Me("ContactPerson"), String)
            End Get
            Set(ByVal value As String)
                Me("ContactPerson") = value
            End Set
        End Property

        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull("ContactPerson")
        End Function
        Public Sub SetContactPersonNull()
            Me("ContactPerson") = Global.System.Convert.DBNull
        End Sub

        Public Property ContactPhone() As String
            Get
                If Me.IsNull("ContactPhone") Then Return ""
                Return CType(Me("ContactPhone"), String)
            End Get
            Set(ByVal value As String)
                Me("ContactPhone") = value
            End Set
        End Property

        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull("ContactPhone")
        End Function
        Public Sub SetContactPhoneNull()
            Me("ContactPhone") = Global.System.Convert.DBNull
        End Sub

        Public Property ContactEmail() As String
            Get
                If Me.IsNull("ContactEmail") Then Return ""
                Return CType(Me("ContactEmail"), String)
            End Get
            Set(ByVal value As String)
                Me("ContactEmail") = value
            End Set
        End Property

        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull("ContactEmail")
        End Function
        Public Sub SetContactEmailNull()
            Me("ContactEmail") = Global.System.Convert.DBNull
        End Sub

        Public Property SpecialistNumber() As String
            Get
                If Me.IsNull("SpecialistNumber") Then Return ""
                Return CType(Me("SpecialistNumber"), String)
            End Get
            Set(ByVal value As String)
                Me("SpecialistNumber") = value
            End Set
        End Property

        Public Function IsSpecialistNumberNull() As Boolean
            Return Me.IsNull("SpecialistNumber")
        End Function
        Public Sub SetSpecialistNumberNull()
            Me("SpecialistNumber") = Global.System.Convert.DBNull
        End Sub

        Public Property PINSocSec() As String
            Get
                If Me.IsNull("PINSocSec") Then Return ""
                Return CType(Me("PINSocSec"), String)
            End Get
            Set(ByVal value As String)
                Me("PINSocSec") = value
            End Set
        End Property

        Public Function IsPINSocSecNull() As Boolean
            Return Me.IsNull("PINSocSec")
        End Function
        Public Sub SetPINSocSecNull()
            Me("PINSocSec") = Global.System.Convert.DBNull
        End Sub

        Public Property TypeOfDepositor() As Integer
            Get
                If Me.IsNull("TypeOfDepositor") Then Return 0
                Return CType(Me("TypeOfDepositor"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TypeOfDepositor") = value
            End Set
        End Property

        Public Function IsTypeOfDepositorNull() As Boolean
            Return Me.IsNull("TypeOfDepositor")
        End Function
        Public Sub SetTypeOfDepositorNull()
            Me("TypeOfDepositor") = Global.System.Convert.DBNull
        End Sub

        Public Property OperClosingDate() As String
            Get
                If Me.IsNull("OperClosingDate") Then Return ""
                Return CType(Me("OperClosingDate"), String)
            End Get
            Set(ByVal value As String)
                Me("OperClosingDate") = value
            End Set
        End Property

        Public Function IsOperClosingDateNull() As Boolean
            Return Me.IsNull("OperClosingDate")
        End Function
        Public Sub SetOperClosingDateNull()
            Me("OperClosingDate") = Global.System.Convert.DBNull
        End Sub

        Public Property ClosingBussInd() As Boolean
            Get
                If Me.IsNull("ClosingBussInd") Then Return False
                Return CType(Me("ClosingBussInd"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ClosingBussInd") = value
            End Set
        End Property

        Public Function IsClosingBussIndNull() As Boolean
            Return Me.IsNull("ClosingBussInd")
        End Function
        Public Sub SetClosingBussIndNull()
            Me("ClosingBussInd") = Global.System.Convert.DBNull
        End Sub

        Public Property MethodOfNotification() As Integer
            Get
                If Me.IsNull("MethodOfNotification") Then Return 0
                Return CType(Me("MethodOfNotification"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MethodOfNotification") = value
            End Set
        End Property

        Public Function IsMethodOfNotificationNull() As Boolean
            Return Me.IsNull("MethodOfNotification")
        End Function
        Public Sub SetMethodOfNotificationNull()
            Me("MethodOfNotification") = Global.System.Convert.DBNull
        End Sub

        Public Property ResubIndicator() As Integer
            Get
                If Me.IsNull("ResubIndicator") Then Return 0
                Return CType(Me("ResubIndicator"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ResubIndicator") = value
            End Set
        End Property

        Public Function IsResubIndicatorNull() As Boolean
            Return Me.IsNull("ResubIndicator")
        End Function
        Public Sub SetResubIndicatorNull()
            Me("ResubIndicator") = Global.System.Convert.DBNull
        End Sub

        Public Property ResubWFID() As String
            Get
                If Me.IsNull("ResubWFID") Then Return ""
                Return CType(Me("ResubWFID"), String)
            End Get
            Set(ByVal value As String)
                Me("ResubWFID") = value
            End Set
        End Property

        Public Function IsResubWFIDNull() As Boolean
            Return Me.IsNull("ResubWFID")
        End Function
        Public Sub SetResubWFIDNull()
            Me("ResubWFID") = Global.System.Convert.DBNull
        End Sub

        Public Property ResubIndicatorCorr() As Integer
            Get
                If Me.IsNull("ResubIndicatorCorr") Then Return 0
                Return CType(Me("ResubIndicatorCorr"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ResubIndicatorCorr") = value
            End Set
        End Property

        Public Function IsResubIndicatorCorrNull() As Boolean
            Return Me.IsNull("ResubIndicatorCorr")
        End Function
        Public Sub SetResubIndicatorCorrNull()
            Me("ResubIndicatorCorr") = Global.System.Convert.DBNull
        End Sub

        Public Property ResubWFIDCorr() As String
            Get
                If Me.IsNull("ResubWFIDCorr") Then Return ""
                Return CType(Me("ResubWFIDCorr"), String)
            End Get
            Set(ByVal value As String)
                Me("ResubWFIDCorr") = value
            End Set
        End Property

        Public Function IsResubWFIDCorrNull() As Boolean
            Return Me.IsNull("ResubWFIDCorr")
        End Function
        Public Sub SetResubWFIDCorrNull()
            Me("ResubWFIDCorr") = Global.System.Convert.DBNull
        End Sub

        Public Property TaxYear() As String
            Get
                If Me.IsNull("TaxYear") Then Return ""
                Return CType(Me("TaxYear"), String)
            End Get
            Set(ByVal value As String)
                Me("TaxYear") = value
            End Set
        End Property

        Public Function IsTaxYearNull() As Boolean
            Return Me.IsNull("TaxYear")
        End Function
        Public Sub SetTaxYearNull()
            Me("TaxYear") = Global.System.Convert.DBNull
        End Sub

        Public Property PayrollType() As Integer
            Get
                If Me.IsNull("PayrollType") Then Return 0
                Return CType(Me("PayrollType"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PayrollType") = value
            End Set
        End Property

        Public Function IsPayrollTypeNull() As Boolean
            Return Me.IsNull("PayrollType")
        End Function
        Public Sub SetPayrollTypeNull()
            Me("PayrollType") = Global.System.Convert.DBNull
        End Sub

        Public Property PreparerCode() As String
            Get
                If Me.IsNull("PreparerCode") Then Return ""
                Return CType(Me("PreparerCode"), String)
            End Get
            Set(ByVal value As String)
                Me("PreparerCode") = value
            End Set
        End Property

        Public Function IsPreparerCodeNull() As Boolean
            Return Me.IsNull("PreparerCode")
        End Function
        Public Sub SetPreparerCodeNull()
            Me("PreparerCode") = Global.System.Convert.DBNull
        End Sub

        Public Property EmployerCode() As String
            Get
                If Me.IsNull("EmployerCode") Then Return ""
                Return CType(Me("EmployerCode"), String)
            End Get
            Set(ByVal value As String)
                Me("EmployerCode") = value
            End Set
        End Property

        Public Function IsEmployerCodeNull() As Boolean
            Return Me.IsNull("EmployerCode")
        End Function
        Public Sub SetEmployerCodeNull()
            Me("EmployerCode") = Global.System.Convert.DBNull
        End Sub

        Public Property AccessCode() As String
            Get
                If Me.IsNull("AccessCode") Then Return ""
                Return CType(Me("AccessCode"), String)
            End Get
            Set(ByVal value As String)
                Me("AccessCode") = value
            End Set
        End Property

        Public Function IsAccessCodeNull() As Boolean
            Return Me.IsNull("AccessCode")
        End Function
        Public Sub SetAccessCodeNull()
            Me("AccessCode") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsNull("CompanyPostalAddress1") Then Return ""
                Return CType(Me("CompanyPostalAddress1"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPostalAddress1") = value
            End Set
        End Property

        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull("CompanyPostalAddress1")
        End Function
        Public Sub SetCompanyPostalAddress1Null()
            Me("CompanyPostalAddress1") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsNull("CompanyPostalAddress2") Then Return ""
                Return CType(Me("CompanyPostalAddress2"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPostalAddress2") = value
            End Set
        End Property

        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull("CompanyPostalAddress2")
        End Function
        Public Sub SetCompanyPostalAddress2Null()
            Me("CompanyPostalAddress2") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPostalCity() As String
            Get
                If Me.IsNull("CompanyPostalCity") Then Return ""
                Return CType(Me("CompanyPostalCity"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPostalCity") = value
            End Set
        End Property

        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull("CompanyPostalCity")
        End Function
        Public Sub SetCompanyPostalCityNull()
            Me("CompanyPostalCity") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPostalState() As String
            Get
                If Me.IsNull("CompanyPostalState") Then Return ""
                Return CType(Me("CompanyPostalState"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPostalState") = value
            End Set
        End Property

        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull("CompanyPostalState")
        End Function
        Public Sub SetCompanyPostalStateNull()
            Me("CompanyPostalState") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPostalZip() As String
            Get
                If Me.IsNull("CompanyPostalZip") Then Return ""
                Return CType(Me("CompanyPostalZip"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPostalZip") = value
            End Set
        End Property

        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull("CompanyPostalZip")
        End Function
        Public Sub SetCompanyPostalZipNull()
            Me("CompanyPostalZip") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPhysicalAddress1() As String
            Get
                If Me.IsNull("CompanyPhysicalAddress1") Then Return ""
                Return CType(Me("CompanyPhysicalAddress1"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPhysicalAddress1") = value
            End Set
        End Property

        Public Function IsCompanyPhysicalAddress1Null() As Boolean
            Return Me.IsNull("CompanyPhysicalAddress1")
        End Function
        Public Sub SetCompanyPhysicalAddress1Null()
            Me("CompanyPhysicalAddress1") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPhysicalAddress2() As String
            Get
                If Me.IsNull("CompanyPhysicalAddress2") Then Return ""
                Return CType(Me("CompanyPhysicalAddress2"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPhysicalAddress2") = value
            End Set
        End Property

        Public Function IsCompanyPhysicalAddress2Null() As Boolean
            Return Me.IsNull("CompanyPhysicalAddress2")
        End Function
        Public Sub SetCompanyPhysicalAddress2Null()
            Me("CompanyPhysicalAddress2") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPhysicalCity() As String
            Get
                If Me.IsNull("CompanyPhysicalCity") Then Return ""
                Return CType(Me("CompanyPhysicalCity"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPhysicalCity") = value
            End Set
        End Property

        Public Function IsCompanyPhysicalCityNull() As Boolean
            Return Me.IsNull("CompanyPhysicalCity")
        End Function
        Public Sub SetCompanyPhysicalCityNull()
            Me("CompanyPhysicalCity") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPhysicalState() As String
            Get
                If Me.IsNull("CompanyPhysicalState") Then Return ""
                Return CType(Me("CompanyPhysicalState"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPhysicalState") = value
            End Set
        End Property

        Public Function IsCompanyPhysicalStateNull() As Boolean
            Return Me.IsNull("CompanyPhysicalState")
        End Function
        Public Sub SetCompanyPhysicalStateNull()
            Me("CompanyPhysicalState") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPhysicalZip() As String
            Get
                If Me.IsNull("CompanyPhysicalZip") Then Return ""
                Return CType(Me("CompanyPhysicalZip"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPhysicalZip") = value
            End Set
        End Property

        Public Function IsCompanyPhysicalZipNull() As Boolean
            Return Me.IsNull("CompanyPhysicalZip")
        End Function
        Public Sub SetCompanyPhysicalZipNull()
            Me("CompanyPhysicalZip") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPhone() As String
            Get
                If Me.IsNull("CompanyPhone") Then Return ""
                Return CType(Me("CompanyPhone"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPhone") = value
            End Set
        End Property

        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull("CompanyPhone")
        End Function
        Public Sub SetCompanyPhoneNull()
            Me("CompanyPhone") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyTypeofBusiness() As Integer
            Get
                If Me.IsNull("CompanyTypeofBusiness") Then Return 0
                Return CType(Me("CompanyTypeofBusiness"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CompanyTypeofBusiness") = value
            End Set
        End Property

        Public Function IsCompanyTypeofBusinessNull() As Boolean
            Return Me.IsNull("CompanyTypeofBusiness")
        End Function
        Public Sub SetCompanyTypeofBusinessNull()
            Me("CompanyTypeofBusiness") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyTaxYear() As String
            Get
                If Me.IsNull("CompanyTaxYear") Then Return ""
                Return CType(Me("CompanyTaxYear"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyTaxYear") = value
            End Set
        End Property

        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull("CompanyTaxYear")
        End Function
        Public Sub SetCompanyTaxYearNull()
            Me("CompanyTaxYear") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyIndustrialCode() As String
            Get
                If Me.IsNull("CompanyIndustrialCode") Then Return ""
                Return CType(Me("CompanyIndustrialCode"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyIndustrialCode") = value
            End Set
        End Property

        Public Function IsCompanyIndustrialCodeNull() As Boolean
            Return Me.IsNull("CompanyIndustrialCode")
        End Function
        Public Sub SetCompanyIndustrialCodeNull()
            Me("CompanyIndustrialCode") = Global.System.Convert.DBNull
        End Sub

        Public Property CreatedBy() As Integer
            Get
                If Me.IsNull("CreatedBy") Then Return 0
                Return CType(Me("CreatedBy"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CreatedBy") = value
            End Set
        End Property

        Public Function IsCreatedByNull() As Boolean
            Return Me.IsNull("CreatedBy")
        End Function
        Public Sub SetCreatedByNull()
            Me("CreatedBy") = Global.System.Convert.DBNull
        End Sub

        Public Property CreatedDateTime() As Date
            Get
                If Me.IsNull("CreatedDateTime") Then Return Date.MinValue
                Return CType(Me("CreatedDateTime"), Date)
            End Get
            Set(ByVal value As Date)
                Me("CreatedDateTime") = value
            End Set
        End Property

        Public Function IsCreatedDateTimeNull() As Boolean
            Return Me.IsNull("CreatedDateTime")
        End Function
        Public Sub SetCreatedDateTimeNull()
            Me("CreatedDateTime") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyPIN() As String
            Get
                If Me.IsNull("CompanyPIN") Then Return ""
                Return CType(Me("CompanyPIN"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyPIN") = value
            End Set
        End Property

        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull("CompanyPIN")
        End Function
        Public Sub SetCompanyPINNull()
            Me("CompanyPIN") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyMuninID() As Integer
            Get
                If Me.IsNull("CompanyMuninID") Then Return 0
                Return CType(Me("CompanyMuninID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CompanyMuninID") = value
            End Set
        End Property

        Public Function IsCompanyMuninIDNull() As Boolean
            Return Me.IsNull("CompanyMuninID")
        End Function
        Public Sub SetCompanyMuninIDNull()
            Me("CompanyMuninID") = Global.System.Convert.DBNull
        End Sub

        Public Property CompanyBankAcct() As String
            Get
                If Me.IsNull("CompanyBankAcct") Then Return ""
                Return CType(Me("CompanyBankAcct"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyBankAcct") = value
            End Set
        End Property

        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull("CompanyBankAcct")
        End Function
        Public Sub SetCompanyBankAcctNull()
            Me("CompanyBankAcct") = Global.System.Convert.DBNull
        End Sub

        Public Property FormType() As Short
            Get
                If Me.IsNull("FormType") Then Return 0
                Return CType(Me("FormType"), Short)
            End Get
            Set(ByVal value As Short)
                Me("FormType") = value
            End Set
        End Property

        Public Function IsFormTypeNull() As Boolean
            Return Me.IsNull("FormType")
        End Function
        Public Sub SetFormTypeNull()
            Me("FormType") = Global.System.Convert.DBNull
        End Sub

        Public Property EFInternetOnly() As Boolean
            Get
                If Me.IsNull("EFInternetOnly") Then Return False
                Return CType(Me("EFInternetOnly"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("EFInternetOnly") = value
            End Set
        End Property

        Public Function IsEFInternetOnlyNull() As Boolean
            Return Me.IsNull("EFInternetOnly")
        End Function
        Public Sub SetEFInternetOnlyNull()
            Me("EFInternetOnly") = Global.System.Convert.DBNull
        End Sub

        Public Property CreatedIn511() As Boolean
            Get
                If Me.IsNull("CreatedIn511") Then Return False
                Return CType(Me("CreatedIn511"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CreatedIn511") = value
            End Set
        End Property

        Public Function IsCreatedIn511Null() As Boolean
            Return Me.IsNull("CreatedIn511")
        End Function
        Public Sub SetCreatedIn511Null()
            Me("CreatedIn511") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class tblControlNumbersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblControlNumbersRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblControlNumbers"
            With Me.Columns.Add("ControlFormID", GetType(System.Int32))
                .AutoIncrement = True : .AutoIncrementSeed = -1 : .AutoIncrementStep = -1
            End With
            Me.Columns.Add("ControlForm", GetType(System.String))
            Me.Columns.Add("ControlFrom", GetType(System.String))
            Me.Columns.Add("ControlTo", GetType(System.String))
            Me.Columns.Add("ControlMax", GetType(System.String))
            Me.Columns.Add("EntityID", GetType(System.Int32))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("ControlFormID")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblControlNumbersRow
            Get
                Return CType(Me.Rows(index), tblControlNumbersRow)
            End Get
        End Property

        Public Function NewtblControlNumbersRow() As tblControlNumbersRow
            Return CType(Me.NewRow, tblControlNumbersRow)
        End Function

        Public Sub AddtblControlNumbersRow(ByVal row As tblControlNumbersRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblControlNumbersDataTable
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblControlNumbersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblControlNumbersRow)
        End Function
    End Class

    Partial Public Class tblControlNumbersRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property ControlFormID() As Integer
            Get
                If Me.IsNull("ControlFormID") Then Return 0
                Return CType(Me("ControlFormID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ControlFormID") = value
            End Set
        End Property

        Public Function IsControlFormIDNull() As Boolean
            Return Me.IsNull("ControlFormID")
        End Function
        Public Sub SetControlFormIDNull()
            Me("ControlFormID") = Global.System.Convert.DBNull
        End Sub

        Public Property ControlForm() As String
            Get
                If Me.IsNull("ControlForm") Then Return ""
                Return CType(Me("ControlForm"), String)
            End Get
            Set(ByVal value As String)
                Me("ControlForm") = value
            End Set
        End Property

        Public Function IsControlFormNull() As Boolean
            Return Me.IsNull("ControlForm")
        End Function
        Public Sub SetControlFormNull()
            Me("ControlForm") = Global.System.Convert.DBNull
        End Sub

        Public Property ControlFrom() As String
            Get
                If Me.IsNull("ControlFrom") Then Return ""
                Return CType(Me("ControlFrom"), String)
            End Get
            Set(ByVal value As String)
                Me("ControlFrom") = value
            End Set
        End Property

        Public Function IsControlFromNull() As Boolean
            Return Me.IsNull("ControlFrom")
        End Function
        Public Sub SetControlFromNull()
            Me("ControlFrom") = Global.System.Convert.DBNull
        End Sub

        Public Property ControlTo() As String
            Get
                If Me.IsNull("ControlTo") Then Return ""
                Return CType(Me("ControlTo"), String)
            End Get
            Set(ByVal value As String)
                Me("ControlTo") = value
            End Set
        End Property

        Public Function IsControlToNull() As Boolean
            Return Me.IsNull("ControlTo")
        End Function
        Public Sub SetControlToNull()
            Me("ControlTo") = Global.System.Convert.DBNull
        End Sub

        Public Property ControlMax() As String
            Get
                If Me.IsNull("ControlMax") Then Return ""
                Return CType(Me("ControlMax"), String)
            End Get
            Set(ByVal value As String)
                Me("ControlMax") = value
            End Set
        End Property

        Public Function IsControlMaxNull() As Boolean
            Return Me.IsNull("ControlMax")
        End Function
        Public Sub SetControlMaxNull()
            Me("ControlMax") = Global.System.Convert.DBNull
        End Sub

        Public Property EntityID() As Integer
            Get
                If Me.IsNull("EntityID") Then Return 0
                Return CType(Me("EntityID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EntityID") = value
            End Set
        End Property

        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull("EntityID")
        End Function
        Public Sub SetEntityIDNull()
            Me("EntityID") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class tblW2FormsCountDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblW2FormsCountRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblW2FormsCount"
            Me.Columns.Add("FormCount", GetType(System.Int32))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblW2FormsCountRow
            Get
                Return CType(Me.Rows(index), tblW2FormsCountRow)
            End Get
        End Property

        Public Function NewtblW2FormsCountRow() As tblW2FormsCountRow
            Return CType(Me.NewRow, tblW2FormsCountRow)
        End Function

        Public Sub AddtblW2FormsCountRow(ByVal row As tblW2FormsCountRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblW2FormsCountDataTable
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblW2FormsCountRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblW2FormsCountRow)
        End Function
    End Class

    Partial Public Class tblW2FormsCountRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property FormCount() As Integer
            Get
                If Me.IsNull("FormCount") Then Return 0
                Return CType(Me("FormCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FormCount") = value
            End Set
        End Property

        Public Function IsFormCountNull() As Boolean
            Return Me.IsNull("FormCount")
        End Function
        Public Sub SetFormCountNull()
            Me("FormCount") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class tblW2cFormsCountDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblW2cFormsCountRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblW2cFormsCount"
            Me.Columns.Add("FormCount", GetType(System.Int32))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblW2cFormsCountRow
            Get
                Return CType(Me.Rows(index), tblW2cFormsCountRow)
            End Get
        End Property

        Public Function NewtblW2cFormsCountRow() As tblW2cFormsCountRow
            Return CType(Me.NewRow, tblW2cFormsCountRow)
        End Function

        Public Sub AddtblW2cFormsCountRow(ByVal row As tblW2cFormsCountRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblW2cFormsCountDataTable
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblW2cFormsCountRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblW2cFormsCountRow)
        End Function
    End Class

    Partial Public Class tblW2cFormsCountRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property FormCount() As Integer
            Get
                If Me.IsNull("FormCount") Then Return 0
                Return CType(Me("FormCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FormCount") = value
            End Set
        End Property

        Public Function IsFormCountNull() As Boolean
            Return Me.IsNull("FormCount")
        End Function
        Public Sub SetFormCountNull()
            Me("FormCount") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class tblF4806CountDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806CountRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4806Count"
            Me.Columns.Add("FormCount", GetType(System.Int32))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblF4806CountRow
            Get
                Return CType(Me.Rows(index), tblF4806CountRow)
            End Get
        End Property

        Public Function NewtblF4806CountRow() As tblF4806CountRow
            Return CType(Me.NewRow, tblF4806CountRow)
        End Function

        Public Sub AddtblF4806CountRow(ByVal row As tblF4806CountRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806CountDataTable
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806CountRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806CountRow)
        End Function
    End Class

    Partial Public Class tblF4806CountRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property FormCount() As Integer
            Get
                If Me.IsNull("FormCount") Then Return 0
                Return CType(Me("FormCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FormCount") = value
            End Set
        End Property

        Public Function IsFormCountNull() As Boolean
            Return Me.IsNull("FormCount")
        End Function
        Public Sub SetFormCountNull()
            Me("FormCount") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class tblF4807CCountDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4807CCountRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4807CCount"
            Me.Columns.Add("FormCount", GetType(System.Int32))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblF4807CCountRow
            Get
                Return CType(Me.Rows(index), tblF4807CCountRow)
            End Get
        End Property

        Public Function NewtblF4807CCountRow() As tblF4807CCountRow
            Return CType(Me.NewRow, tblF4807CCountRow)
        End Function

        Public Sub AddtblF4807CCountRow(ByVal row As tblF4807CCountRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4807CCountDataTable
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4807CCountRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4807CCountRow)
        End Function
    End Class

    Partial Public Class tblF4807CCountRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property FormCount() As Integer
            Get
                If Me.IsNull("FormCount") Then Return 0
                Return CType(Me("FormCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FormCount") = value
            End Set
        End Property

        Public Function IsFormCountNull() As Boolean
            Return Me.IsNull("FormCount")
        End Function
        Public Sub SetFormCountNull()
            Me("FormCount") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class tblF4807DCountDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4807DCountRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4807DCount"
            Me.Columns.Add("FormCount", GetType(System.Int32))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblF4807DCountRow
            Get
                Return CType(Me.Rows(index), tblF4807DCountRow)
            End Get
        End Property

        Public Function NewtblF4807DCountRow() As tblF4807DCountRow
            Return CType(Me.NewRow, tblF4807DCountRow)
        End Function

        Public Sub AddtblF4807DCountRow(ByVal row As tblF4807DCountRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4807DCountDataTable
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4807DCountRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4807DCountRow)
        End Function
    End Class

    Partial Public Class tblF4807DCountRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property FormCount() As Integer
            Get
                If Me.IsNull("FormCount") Then Return 0
                Return CType(Me("FormCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FormCount") = value
            End Set
        End Property

        Public Function IsFormCountNull() As Boolean
            Return Me.IsNull("FormCount")
        End Function
        Public Sub SetFormCountNull()
            Me("FormCount") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class EmployerCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployerCodeRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "EmployerCode"
            Me.Columns.Add("EmployerCode", GetType(System.String))
            Me.Columns.Add("EmployerCodeDesc", GetType(System.String))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As EmployerCodeRow
            Get
                Return CType(Me.Rows(index), EmployerCodeRow)
            End Get
        End Property

        Public Function NewEmployerCodeRow() As EmployerCodeRow
            Return CType(Me.NewRow, EmployerCodeRow)
        End Function

        Public Function AddEmployerCodeRow(ByVal EmployerCode As String, ByVal EmployerCodeDesc As String) As EmployerCodeRow
            Dim r As EmployerCodeRow = Me.NewEmployerCodeRow
            r.ItemArray = New Object() {EmployerCode, EmployerCodeDesc}
            Me.Rows.Add(r)
            Return r
        End Function

        Public Sub AddEmployerCodeRow(ByVal row As EmployerCodeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployerCodeDataTable
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployerCodeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployerCodeRow)
        End Function
    End Class

    Partial Public Class EmployerCodeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property EmployerCode_() As String
            Get
                If Me.IsNull("EmployerCode") Then Return ""
                Return CType(Me("EmployerCode"), String)
            End Get
            Set(ByVal value As String)
                Me("EmployerCode") = value
            End Set
        End Property

        Public Function IsEmployerCodeNull() As Boolean
            Return Me.IsNull("EmployerCode")
        End Function
        Public Sub SetEmployerCodeNull()
            Me("EmployerCode") = Global.System.Convert.DBNull
        End Sub

        Public Property EmployerCodeDesc() As String
            Get
                If Me.IsNull("EmployerCodeDesc") Then Return ""
                Return CType(Me("EmployerCodeDesc"), String)
            End Get
            Set(ByVal value As String)
                Me("EmployerCodeDesc") = value
            End Set
        End Property

        Public Function IsEmployerCodeDescNull() As Boolean
            Return Me.IsNull("EmployerCodeDesc")
        End Function
        Public Sub SetEmployerCodeDescNull()
            Me("EmployerCodeDesc") = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class PreparerCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PreparerCodeRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "PreparerCode"
            Me.Columns.Add("PreparerCode", GetType(System.String))
            Me.Columns.Add("PreparerCodeDesc", GetType(System.String))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As PreparerCodeRow
            Get
                Return CType(Me.Rows(index), PreparerCodeRow)
            End Get
        End Property

        Public Function NewPreparerCodeRow() As PreparerCodeRow
            Return CType(Me.NewRow, PreparerCodeRow)
        End Function

        Public Function AddPreparerCodeRow(ByVal PreparerCode As String, ByVal PreparerCodeDesc As String) As PreparerCodeRow
            Dim r As PreparerCodeRow = Me.NewPreparerCodeRow
            r.ItemArray = New Object() {PreparerCode, PreparerCodeDesc}
            Me.Rows.Add(r)
            Return r
        End Function

        Public Sub AddPreparerCodeRow(ByVal row As PreparerCodeRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PreparerCodeDataTable
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PreparerCodeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PreparerCodeRow)
        End Function
    End Class

    Partial Public Class PreparerCodeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property PreparerCode_() As String
            Get
                If Me.IsNull("PreparerCode") Then Return ""
                Return CType(Me("PreparerCode"), String)
            End Get
            Set(ByVal value As String)
                Me("PreparerCode") = value
            End Set
        End Property

        Public Function IsPreparerCodeNull() As Boolean
            Return Me.IsNull("PreparerCode")
        End Function
        Public Sub SetPreparerCodeNull()
            Me("PreparerCode") = Global.System.Convert.DBNull
        End Sub

        Public Property PreparerCodeDesc() As String
            Get
                If Me.IsNull("PreparerCodeDesc") Then Return ""
                Return CType(Me("PreparerCodeDesc"), String)
            End Get
            Set(ByVal value As String)
                Me("PreparerCodeDesc") = value
            End Set
        End Property

        Public Function IsPreparerCodeDescNull() As Boolean
            Return Me.IsNull("PreparerCodeDesc")
        End Function
        Public Sub SetPreparerCodeDescNull()
            Me("PreparerCodeDesc") = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
