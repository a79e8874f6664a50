Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblBasicInfo2DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBasicInfo2Row)
        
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
        Public Function NewtblBasicInfo2Row() As tblBasicInfo2Row
            Return CType(Me.NewRow,tblBasicInfo2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBasicInfo2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBasicInfo2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblBasicInfo2RowChangedEvent) Is Nothing) Then
                RaiseEvent tblBasicInfo2RowChanged(Me, New tblBasicInfo2RowChangeEvent(CType(e.Row,tblBasicInfo2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblBasicInfo2RowChangingEvent) Is Nothing) Then
                RaiseEvent tblBasicInfo2RowChanging(Me, New tblBasicInfo2RowChangeEvent(CType(e.Row,tblBasicInfo2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblBasicInfo2RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblBasicInfo2RowDeleted(Me, New tblBasicInfo2RowChangeEvent(CType(e.Row,tblBasicInfo2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblBasicInfo2RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblBasicInfo2RowDeleting(Me, New tblBasicInfo2RowChangeEvent(CType(e.Row,tblBasicInfo2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblBasicInfo2Row(ByVal row As tblBasicInfo2Row)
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
            attribute2.FixedValue = "tblBasicInfo2DataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblF499R2cW2cDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF499R2cW2cRow)
        
        Private columnF499R2cW2cID As Global.System.Data.DataColumn
        
        Private columnEmployeeID As Global.System.Data.DataColumn
        
        Private columnF499R2W2ID As Global.System.Data.DataColumn
        
        Private columnEntityID As Global.System.Data.DataColumn
        
        Private columnCorrDup As Global.System.Data.DataColumn
        
        Private columnSocialSecurityNoCorr As Global.System.Data.DataColumn
        
        Private columnFirstNameCorr As Global.System.Data.DataColumn
        
        Private columnMiddleNameCorr As Global.System.Data.DataColumn
        
        Private columnLastFatherCorr As Global.System.Data.DataColumn
        
        Private columnLastMotherCorr As Global.System.Data.DataColumn
        
        Private columnAddress1Corr As Global.System.Data.DataColumn
        
        Private columnAddress2Corr As Global.System.Data.DataColumn
        
        Private columnCityCorr As Global.System.Data.DataColumn
        
        Private columnStateCorr As Global.System.Data.DataColumn
        
        Private columnZipCodeCorr As Global.System.Data.DataColumn
        
        Private columnSocSecIncorrFlag As Global.System.Data.DataColumn
        
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        
        Private columnNameIncorrFlag As Global.System.Data.DataColumn
        
        Private columnCompleteName As Global.System.Data.DataColumn
        
        Private columnDatePenStart As Global.System.Data.DataColumn
        
        Private columnControlNumber As Global.System.Data.DataColumn
        
        Private columnControlNumberCorr As Global.System.Data.DataColumn
        
        Private columnCostPensionAnnuity As Global.System.Data.DataColumn
        
        Private columnCostPensionAnnuityFlag As Global.System.Data.DataColumn
        
        Private columnCostPensionAnnuityCorr As Global.System.Data.DataColumn
        
        Private columnCostPensionAnnuityDiff As Global.System.Data.DataColumn
        
        Private columnWages As Global.System.Data.DataColumn
        
        Private columnWagesFlag As Global.System.Data.DataColumn
        
        Private columnWagesCorr As Global.System.Data.DataColumn
        
        Private columnWagesDiff As Global.System.Data.DataColumn
        
        Private columnCommissions As Global.System.Data.DataColumn
        
        Private columnCommissionsFlag As Global.System.Data.DataColumn
        
        Private columnCommissionsCorr As Global.System.Data.DataColumn
        
        Private columnCommissionsDiff As Global.System.Data.DataColumn
        
        Private columnAllowances As Global.System.Data.DataColumn
        
        Private columnAllowancesFlag As Global.System.Data.DataColumn
        
        Private columnAllowancesCorr As Global.System.Data.DataColumn
        
        Private columnAllowancesDiff As Global.System.Data.DataColumn
        
        Private columnTips As Global.System.Data.DataColumn
        
        Private columnTipsFlag As Global.System.Data.DataColumn
        
        Private columnTipsCorr As Global.System.Data.DataColumn
        
        Private columnTipsDiff As Global.System.Data.DataColumn
        
        Private columnTotalWages As Global.System.Data.DataColumn
        
        Private columnTotalWagesCorr As Global.System.Data.DataColumn
        
        Private columnTotalWagesDiff As Global.System.Data.DataColumn
        
        Private columnReimbursedExpenses As Global.System.Data.DataColumn
        
        Private columnReimbursedExpensesFlag As Global.System.Data.DataColumn
        
        Private columnReimbursedExpensesCorr As Global.System.Data.DataColumn
        
        Private columnReimbursedExpensesDiff As Global.System.Data.DataColumn
        
        Private columnTaxWithheld As Global.System.Data.DataColumn
        
        Private columnTaxWithheldFlag As Global.System.Data.DataColumn
        
        Private columnTaxWithheldCorr As Global.System.Data.DataColumn
        
        Private columnTaxWithheldDiff As Global.System.Data.DataColumn
        
        Private columnRetirementFund As Global.System.Data.DataColumn
        
        Private columnRetirementFundFlag As Global.System.Data.DataColumn
        
        Private columnRetirementFundCorr As Global.System.Data.DataColumn
        
        Private columnRetirementFundDiff As Global.System.Data.DataColumn
        
        Private columnContCODAPlans As Global.System.Data.DataColumn
        
        Private columnContCODAPlansFlag As Global.System.Data.DataColumn
        
        Private columnContCODAPlansCorr As Global.System.Data.DataColumn
        
        Private columnContCODAPlansDiff As Global.System.Data.DataColumn
        
        Private columnSalActNo324 As Global.System.Data.DataColumn
        
        Private columnSalActNo324Flag As Global.System.Data.DataColumn
        
        Private columnSalActNo324Corr As Global.System.Data.DataColumn
        
        Private columnSalActNo324Diff As Global.System.Data.DataColumn
        
        Private columnSocSecWages As Global.System.Data.DataColumn
        
        Private columnSocSecWagesFlag As Global.System.Data.DataColumn
        
        Private columnSocSecWagesCorr As Global.System.Data.DataColumn
        
        Private columnSocSecWagesDiff As Global.System.Data.DataColumn
        
        Private columnSocSecTaxWithheld As Global.System.Data.DataColumn
        
        Private columnSocSecTaxWithheldFlag As Global.System.Data.DataColumn
        
        Private columnSocSecTaxWithheldCorr As Global.System.Data.DataColumn
        
        Private columnSocSecTaxWithheldDiff As Global.System.Data.DataColumn
        
        Private columnMedWagesTips As Global.System.Data.DataColumn
        
        Private columnMedWagesTipsFlag As Global.System.Data.DataColumn
        
        Private columnMedWagesTipsCorr As Global.System.Data.DataColumn
        
        Private columnMedWagesTipsDiff As Global.System.Data.DataColumn
        
        Private columnMedTaxWithheld As Global.System.Data.DataColumn
        
        Private columnMedTaxWithheldFlag As Global.System.Data.DataColumn
        
        Private columnMedTaxWithheldCorr As Global.System.Data.DataColumn
        
        Private columnMedTaxWithheldDiff As Global.System.Data.DataColumn
        
        Private columnSocSecTips As Global.System.Data.DataColumn
        
        Private columnSocSecTipsFlag As Global.System.Data.DataColumn
        
        Private columnSocSecTipsCorr As Global.System.Data.DataColumn
        
        Private columnSocSecTipsDiff As Global.System.Data.DataColumn
        
        Private columnUncSocSecTaxTips As Global.System.Data.DataColumn
        
        Private columnUncSocSecTaxTipsFlag As Global.System.Data.DataColumn
        
        Private columnUncSocSecTaxTipsCorr As Global.System.Data.DataColumn
        
        Private columnUncSocSecTaxTipsDiff As Global.System.Data.DataColumn
        
        Private columnUncMedTaxTips As Global.System.Data.DataColumn
        
        Private columnUncMedTaxTipsFlag As Global.System.Data.DataColumn
        
        Private columnUncMedTaxTipsCorr As Global.System.Data.DataColumn
        
        Private columnUncMedTaxTipsDiff As Global.System.Data.DataColumn
        
        Private columnReasonsChange As Global.System.Data.DataColumn
        
        Private columnPayYearCorr As Global.System.Data.DataColumn
        
        Private columnOperationCloseDateCorr As Global.System.Data.DataColumn
        
        Private columnEFiled As Global.System.Data.DataColumn
        
        Private columnEFiledDate As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnMiddleName As Global.System.Data.DataColumn
        
        Private columnLastFather As Global.System.Data.DataColumn
        
        Private columnLastMother As Global.System.Data.DataColumn
        
        Private columnSignatureTitle As Global.System.Data.DataColumn
        
        Private columnSignatureDate As Global.System.Data.DataColumn
        
        Private columnHealthCoverage As Global.System.Data.DataColumn
        
        Private columnHealthCoverageFlag As Global.System.Data.DataColumn
        
        Private columnHealthCoverageCorr As Global.System.Data.DataColumn
        
        Private columnHealthCoverageDiff As Global.System.Data.DataColumn
        
        Private columnContributions As Global.System.Data.DataColumn
        
        Private columnContributionsFlag As Global.System.Data.DataColumn
        
        Private columnContributionsCorr As Global.System.Data.DataColumn
        
        Private columnContributionsDiff As Global.System.Data.DataColumn
        
        Private columnSaveDuplicate As Global.System.Data.DataColumn
        
        Private columnSaveDuplicateFlag As Global.System.Data.DataColumn
        
        Private columnSaveDuplicateCorr As Global.System.Data.DataColumn
        
        Private columnSaveDuplicateDiff As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF499R2cW2c"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F499R2cW2cIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2cW2cID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F499R2W2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CorrDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorrDup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SocialSecurityNoCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNoCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstNameCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstNameCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MiddleNameCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleNameCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastFatherCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastFatherCorr
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF499R2cW2cRowChanging As tblF499R2cW2cRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF499R2cW2cRowChanged As tblF499R2cW2cRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF499R2cW2cRowDeleting As tblF499R2cW2cRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF499R2cW2cRowDeleted As tblF499R2cW2cRowChangeEventHandler
        
    End Class
    
End Class
