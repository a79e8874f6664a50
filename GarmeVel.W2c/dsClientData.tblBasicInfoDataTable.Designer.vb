Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBasicInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblBasicInfoRow( _
                    ByVal EntityID As Integer,  _
                    ByVal CompanyName As String,  _
                    ByVal BusinessName As String,  _
                    ByVal CompanyIDNumber As String,  _
                    ByVal EmployerAccountNum As String,  _
                    ByVal ChofferAccountNum As String,  _
                    ByVal PostalAddress1 As String,  _
                    ByVal PostalAddress2 As String,  _
                    ByVal PostalCity As String,  _
                    ByVal PostalState As String,  _
                    ByVal PostalZipCode As String,  _
                    ByVal PhysicalAddress1 As String,  _
                    ByVal PhysicalAddress2 As String,  _
                    ByVal PhysicalCity As String,  _
                    ByVal PhysicalState As String,  _
                    ByVal PhysicalZipCode As String,  _
                    ByVal PhoneNumber As String,  _
                    ByVal TypeofBusiness As Integer,  _
                    ByVal IndustrialCode As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal ContactEmail As String,  _
                    ByVal SpecialistNumber As String,  _
                    ByVal PINSocSec As String,  _
                    ByVal TypeOfDepositor As Integer,  _
                    ByVal OperClosingDate As String,  _
                    ByVal ClosingBussInd As Boolean,  _
                    ByVal MethodOfNotification As Integer,  _
                    ByVal ResubIndicator As Integer,  _
                    ByVal ResubWFID As String,  _
                    ByVal ResubIndicatorCorr As Integer,  _
                    ByVal ResubWFIDCorr As String,  _
                    ByVal TaxYear As String,  _
                    ByVal PayrollType As Integer,  _
                    ByVal PreparerCode As String,  _
                    ByVal EmployerCode As String,  _
                    ByVal AccessCode As String,  _
                    ByVal Expr1 As Integer,  _
                    ByVal MaxDisability As Decimal,  _
                    ByVal MaxStateUnemployment As Decimal,  _
                    ByVal MaxFederalUnemployment As Decimal,  _
                    ByVal MaxSocialSecurity As Decimal,  _
                    ByVal MaxBonus As Decimal,  _
                    ByVal MaxSocSecTaxWith As Decimal,  _
                    ByVal MaxCODA As Decimal,  _
                    ByVal RateDisability_Employee As Double,  _
                    ByVal RateDisability_Employer As Double,  _
                    ByVal RateStateUnemployment_Employer As Double,  _
                    ByVal RateFederalUnemployment_Employer As Double,  _
                    ByVal RateSpecialAssesment_Employer As Double,  _
                    ByVal RateSocialSecurity_Employee As Double,  _
                    ByVal RateSocialSecurity_Employer As Double,  _
                    ByVal RateBonus_Employer As Double,  _
                    ByVal RateMedicare_Employee As Double,  _
                    ByVal RateMedicare_Employer As Double,  _
                    ByVal RateChauffer_Employee As Double,  _
                    ByVal RateChauffer_Employer As Double) As tblBasicInfoRow
            Dim rowtblBasicInfoRow As tblBasicInfoRow = CType(Me.NewRow, tblBasicInfoRow)
            Dim columnValuesArray() As Object = New Object() {EntityID, CompanyName, BusinessName, CompanyIDNumber, EmployerAccountNum, ChofferAccountNum, PostalAddress1, PostalAddress2, PostalCity, PostalState, PostalZipCode, PhysicalAddress1, PhysicalAddress2, PhysicalCity, PhysicalState, PhysicalZipCode, PhoneNumber, TypeofBusiness, IndustrialCode, ContactPerson, ContactPhone, ContactEmail, SpecialistNumber, PINSocSec, TypeOfDepositor, OperClosingDate, ClosingBussInd, MethodOfNotification, ResubIndicator, ResubWFID, ResubIndicatorCorr, ResubWFIDCorr, TaxYear, PayrollType, PreparerCode, EmployerCode, AccessCode, Expr1, MaxDisability, MaxStateUnemployment, MaxFederalUnemployment, MaxSocialSecurity, MaxBonus, MaxSocSecTaxWith, MaxCODA, RateDisability_Employee, RateDisability_Employer, RateStateUnemployment_Employer, RateFederalUnemployment_Employer, RateSpecialAssesment_Employer, RateSocialSecurity_Employee, RateSocialSecurity_Employer, RateBonus_Employer, RateMedicare_Employee, RateMedicare_Employer, RateChauffer_Employee, RateChauffer_Employer}
            rowtblBasicInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblBasicInfoRow)
            Return rowtblBasicInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEntityID(ByVal EntityID As Integer) As tblBasicInfoRow
            Return CType(Me.Rows.Find(New Object() {EntityID}),tblBasicInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBasicInfoDataTable = CType(MyBase.Clone,tblBasicInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBasicInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnBusinessName = MyBase.Columns("BusinessName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnEmployerAccountNum = MyBase.Columns("EmployerAccountNum")
            Me.columnChofferAccountNum = MyBase.Columns("ChofferAccountNum")
            Me.columnPostalAddress1 = MyBase.Columns("PostalAddress1")
            Me.columnPostalAddress2 = MyBase.Columns("PostalAddress2")
            Me.columnPostalCity = MyBase.Columns("PostalCity")
            Me.columnPostalState = MyBase.Columns("PostalState")
            Me.columnPostalZipCode = MyBase.Columns("PostalZipCode")
            Me.columnPhysicalAddress1 = MyBase.Columns("PhysicalAddress1")
            Me.columnPhysicalAddress2 = MyBase.Columns("PhysicalAddress2")
            Me.columnPhysicalCity = MyBase.Columns("PhysicalCity")
            Me.columnPhysicalState = MyBase.Columns("PhysicalState")
            Me.columnPhysicalZipCode = MyBase.Columns("PhysicalZipCode")
            Me.columnPhoneNumber = MyBase.Columns("PhoneNumber")
            Me.columnTypeofBusiness = MyBase.Columns("TypeofBusiness")
            Me.columnIndustrialCode = MyBase.Columns("IndustrialCode")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnSpecialistNumber = MyBase.Columns("SpecialistNumber")
            Me.columnPINSocSec = MyBase.Columns("PINSocSec")
            Me.columnTypeOfDepositor = MyBase.Columns("TypeOfDepositor")
            Me.columnOperClosingDate = MyBase.Columns("OperClosingDate")
            Me.columnClosingBussInd = MyBase.Columns("ClosingBussInd")
            Me.columnMethodOfNotification = MyBase.Columns("MethodOfNotification")
            Me.columnResubIndicator = MyBase.Columns("ResubIndicator")
            Me.columnResubWFID = MyBase.Columns("ResubWFID")
            Me.columnResubIndicatorCorr = MyBase.Columns("ResubIndicatorCorr")
            Me.columnResubWFIDCorr = MyBase.Columns("ResubWFIDCorr")
            Me.columnTaxYear = MyBase.Columns("TaxYear")
            Me.columnPayrollType = MyBase.Columns("PayrollType")
            Me.columnPreparerCode = MyBase.Columns("PreparerCode")
            Me.columnEmployerCode = MyBase.Columns("EmployerCode")
            Me.columnAccessCode = MyBase.Columns("AccessCode")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnMaxDisability = MyBase.Columns("MaxDisability")
            Me.columnMaxStateUnemployment = MyBase.Columns("MaxStateUnemployment")
            Me.columnMaxFederalUnemployment = MyBase.Columns("MaxFederalUnemployment")
            Me.columnMaxSocialSecurity = MyBase.Columns("MaxSocialSecurity")
            Me.columnMaxBonus = MyBase.Columns("MaxBonus")
            Me.columnMaxSocSecTaxWith = MyBase.Columns("MaxSocSecTaxWith")
            Me.columnMaxCODA = MyBase.Columns("MaxCODA")
            Me.columnRateDisability_Employee = MyBase.Columns("RateDisability_Employee")
            Me.columnRateDisability_Employer = MyBase.Columns("RateDisability_Employer")
            Me.columnRateStateUnemployment_Employer = MyBase.Columns("RateStateUnemployment_Employer")
            Me.columnRateFederalUnemployment_Employer = MyBase.Columns("RateFederalUnemployment_Employer")
            Me.columnRateSpecialAssesment_Employer = MyBase.Columns("RateSpecialAssesment_Employer")
            Me.columnRateSocialSecurity_Employee = MyBase.Columns("RateSocialSecurity_Employee")
            Me.columnRateSocialSecurity_Employer = MyBase.Columns("RateSocialSecurity_Employer")
            Me.columnRateBonus_Employer = MyBase.Columns("RateBonus_Employer")
            Me.columnRateMedicare_Employee = MyBase.Columns("RateMedicare_Employee")
            Me.columnRateMedicare_Employer = MyBase.Columns("RateMedicare_Employer")
            Me.columnRateChauffer_Employee = MyBase.Columns("RateChauffer_Employee")
            Me.columnRateChauffer_Employer = MyBase.Columns("RateChauffer_Employer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnBusinessName = New Global.System.Data.DataColumn("BusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnEmployerAccountNum = New Global.System.Data.DataColumn("EmployerAccountNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerAccountNum)
            Me.columnChofferAccountNum = New Global.System.Data.DataColumn("ChofferAccountNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChofferAccountNum)
            Me.columnPostalAddress1 = New Global.System.Data.DataColumn("PostalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalAddress1)
            Me.columnPostalAddress2 = New Global.System.Data.DataColumn("PostalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalAddress2)
            Me.columnPostalCity = New Global.System.Data.DataColumn("PostalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalCity)
            Me.columnPostalState = New Global.System.Data.DataColumn("PostalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalState)
            Me.columnPostalZipCode = New Global.System.Data.DataColumn("PostalZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalZipCode)
            Me.columnPhysicalAddress1 = New Global.System.Data.DataColumn("PhysicalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalAddress1)
            Me.columnPhysicalAddress2 = New Global.System.Data.DataColumn("PhysicalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalAddress2)
            Me.columnPhysicalCity = New Global.System.Data.DataColumn("PhysicalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalCity)
            Me.columnPhysicalState = New Global.System.Data.DataColumn("PhysicalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalState)
            Me.columnPhysicalZipCode = New Global.System.Data.DataColumn("PhysicalZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalZipCode)
            Me.columnPhoneNumber = New Global.System.Data.DataColumn("PhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNumber)
            Me.columnTypeofBusiness = New Global.System.Data.DataColumn("TypeofBusiness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeofBusiness)
            Me.columnIndustrialCode = New Global.System.Data.DataColumn("IndustrialCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndustrialCode)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnContactEmail = New Global.System.Data.DataColumn("ContactEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactEmail)
            Me.columnSpecialistNumber = New Global.System.Data.DataColumn("SpecialistNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialistNumber)
            Me.columnPINSocSec = New Global.System.Data.DataColumn("PINSocSec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPINSocSec)
            Me.columnTypeOfDepositor = New Global.System.Data.DataColumn("TypeOfDepositor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfDepositor)
            Me.columnOperClosingDate = New Global.System.Data.DataColumn("OperClosingDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperClosingDate)
            Me.columnClosingBussInd = New Global.System.Data.DataColumn("ClosingBussInd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingBussInd)
            Me.columnMethodOfNotification = New Global.System.Data.DataColumn("MethodOfNotification", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodOfNotification)
            Me.columnResubIndicator = New Global.System.Data.DataColumn("ResubIndicator", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResubIndicator)
            Me.columnResubWFID = New Global.System.Data.DataColumn("ResubWFID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResubWFID)
            Me.columnResubIndicatorCorr = New Global.System.Data.DataColumn("ResubIndicatorCorr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResubIndicatorCorr)
            Me.columnResubWFIDCorr = New Global.System.Data.DataColumn("ResubWFIDCorr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResubWFIDCorr)
            Me.columnTaxYear = New Global.System.Data.DataColumn("TaxYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxYear)
            Me.columnPayrollType = New Global.System.Data.DataColumn("PayrollType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollType)
            Me.columnPreparerCode = New Global.System.Data.DataColumn("PreparerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreparerCode)
            Me.columnEmployerCode = New Global.System.Data.DataColumn("EmployerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerCode)
            Me.columnAccessCode = New Global.System.Data.DataColumn("AccessCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessCode)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnMaxDisability = New Global.System.Data.DataColumn("MaxDisability", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxDisability)
            Me.columnMaxStateUnemployment = New Global.System.Data.DataColumn("MaxStateUnemployment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxStateUnemployment)
            Me.columnMaxFederalUnemployment = New Global.System.Data.DataColumn("MaxFederalUnemployment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFederalUnemployment)
            Me.columnMaxSocialSecurity = New Global.System.Data.DataColumn("MaxSocialSecurity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSocialSecurity)
            Me.columnMaxBonus = New Global.System.Data.DataColumn("MaxBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxBonus)
            Me.columnMaxSocSecTaxWith = New Global.System.Data.DataColumn("MaxSocSecTaxWith", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSocSecTaxWith)
            Me.columnMaxCODA = New Global.System.Data.DataColumn("MaxCODA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxCODA)
            Me.columnRateDisability_Employee = New Global.System.Data.DataColumn("RateDisability_Employee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateDisability_Employee)
            Me.columnRateDisability_Employer = New Global.System.Data.DataColumn("RateDisability_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateDisability_Employer)
            Me.columnRateStateUnemployment_Employer = New Global.System.Data.DataColumn("RateStateUnemployment_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateStateUnemployment_Employer)
            Me.columnRateFederalUnemployment_Employer = New Global.System.Data.DataColumn("RateFederalUnemployment_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateFederalUnemployment_Employer)
            Me.columnRateSpecialAssesment_Employer = New Global.System.Data.DataColumn("RateSpecialAssesment_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateSpecialAssesment_Employer)
            Me.columnRateSocialSecurity_Employee = New Global.System.Data.DataColumn("RateSocialSecurity_Employee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateSocialSecurity_Employee)
            Me.columnRateSocialSecurity_Employer = New Global.System.Data.DataColumn("RateSocialSecurity_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateSocialSecurity_Employer)
            Me.columnRateBonus_Employer = New Global.System.Data.DataColumn("RateBonus_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateBonus_Employer)
            Me.columnRateMedicare_Employee = New Global.System.Data.DataColumn("RateMedicare_Employee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateMedicare_Employee)
            Me.columnRateMedicare_Employer = New Global.System.Data.DataColumn("RateMedicare_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateMedicare_Employer)
            Me.columnRateChauffer_Employee = New Global.System.Data.DataColumn("RateChauffer_Employee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateChauffer_Employee)
            Me.columnRateChauffer_Employer = New Global.System.Data.DataColumn("RateChauffer_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateChauffer_Employer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEntityID}, true))
            Me.columnEntityID.AllowDBNull = false
            Me.columnEntityID.Unique = true
            Me.columnCompanyName.MaxLength = 60
            Me.columnBusinessName.MaxLength = 60
            Me.columnCompanyIDNumber.MaxLength = 9
            Me.columnEmployerAccountNum.MaxLength = 10
            Me.columnChofferAccountNum.MaxLength = 10
            Me.columnPostalAddress1.MaxLength = 50
            Me.columnPostalAddress2.MaxLength = 50
            Me.columnPostalCity.MaxLength = 35
            Me.columnPostalState.MaxLength = 2
            Me.columnPostalZipCode.MaxLength = 9
            Me.columnPhysicalAddress1.MaxLength = 50
            Me.columnPhysicalAddress2.MaxLength = 50
            Me.columnPhysicalCity.MaxLength = 35
            Me.columnPhysicalState.MaxLength = 2
            Me.columnPhysicalZipCode.MaxLength = 9
            Me.columnPhoneNumber.MaxLength = 10
            Me.columnIndustrialCode.MaxLength = 4
            Me.columnContactPerson.MaxLength = 50
            Me.columnContactPhone.MaxLength = 10
            Me.columnContactEmail.MaxLength = 255
            Me.columnSpecialistNumber.MaxLength = 5
            Me.columnPINSocSec.MaxLength = 17
            Me.columnOperClosingDate.MaxLength = 10
            Me.columnResubWFID.MaxLength = 6
            Me.columnResubWFIDCorr.MaxLength = 6
            Me.columnTaxYear.MaxLength = 4
            Me.columnPreparerCode.MaxLength = 1
            Me.columnEmployerCode.MaxLength = 1
            Me.columnAccessCode.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblBasicInfoRow() As tblBasicInfoRow
            Return CType(Me.NewRow,tblBasicInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBasicInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBasicInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblBasicInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent tblBasicInfoRowChanged(Me, New tblBasicInfoRowChangeEvent(CType(e.Row,tblBasicInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblBasicInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent tblBasicInfoRowChanging(Me, New tblBasicInfoRowChangeEvent(CType(e.Row,tblBasicInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblBasicInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblBasicInfoRowDeleted(Me, New tblBasicInfoRowChangeEvent(CType(e.Row,tblBasicInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblBasicInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblBasicInfoRowDeleting(Me, New tblBasicInfoRowChangeEvent(CType(e.Row,tblBasicInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblBasicInfoRow(ByVal row As tblBasicInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClientData = New dsClientData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblBasicInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
