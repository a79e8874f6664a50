Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblElectronicFilingDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblElectronicFilingRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblElectronicFilingRowChanging As tblElectronicFilingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblElectronicFilingRowChanged As tblElectronicFilingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblElectronicFilingRowDeleting As tblElectronicFilingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblElectronicFilingRowDeleted As tblElectronicFilingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblElectronicFilingRow(ByVal row As tblElectronicFilingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblElectronicFilingRow( _
                    ByVal CompanyName As String,  _
                    ByVal CompanyIDNumber As String,  _
                    ByVal CompanyPostalAddress1 As String,  _
                    ByVal CompanyPostalAddress2 As String,  _
                    ByVal CompanyPostalCity As String,  _
                    ByVal CompanyPostalState As String,  _
                    ByVal CompanyPostalZip As String,  _
                    ByVal CompanyPhysicalAddress1 As String,  _
                    ByVal CompanyPhysicalAddress2 As String,  _
                    ByVal CompanyPhysicalCity As String,  _
                    ByVal CompanyPhysicalState As String,  _
                    ByVal CompanyPhysicalZip As String,  _
                    ByVal CompanyPhone As String,  _
                    ByVal CompanyTypeofBusiness As Integer,  _
                    ByVal CompanyTaxYear As String,  _
                    ByVal CompanyBankAcct As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal ContactEmail As String,  _
                    ByVal CompanyPIN As String,  _
                    ByVal CompanyIndustrialCode As String,  _
                    ByVal F4806XID As Integer,  _
                    ByVal EntityID As Integer,  _
                    ByVal F4806XType As String,  _
                    ByVal Name As String,  _
                    ByVal SocialSecurityNo As String,  _
                    ByVal PayeeCode As String,  _
                    ByVal PayeeAddress1 As String,  _
                    ByVal PayeeAddress2 As String,  _
                    ByVal PayeeCity As String,  _
                    ByVal PayeeState As String,  _
                    ByVal PayeeZip As String,  _
                    ByVal TypeOfBusiness As Integer,  _
                    ByVal BankAcctNumber As String,  _
                    ByVal F4806Paid01 As Decimal,  _
                    ByVal F4806Paid02 As Decimal,  _
                    ByVal F4806Paid03 As Decimal,  _
                    ByVal F4806Paid04 As Decimal,  _
                    ByVal F4806Paid05 As Decimal,  _
                    ByVal F4806Paid06 As Decimal,  _
                    ByVal F4806Paid07 As Decimal,  _
                    ByVal F4806Paid08 As Decimal,  _
                    ByVal F4806Paid09 As Decimal,  _
                    ByVal F4806Paid10 As Decimal,  _
                    ByVal F4806Paid11 As Decimal,  _
                    ByVal F4806With01 As Decimal,  _
                    ByVal F4806With02 As Decimal,  _
                    ByVal F4806With03 As Decimal,  _
                    ByVal F4806With04 As Decimal,  _
                    ByVal F4806With05 As Decimal,  _
                    ByVal F4806With06 As Decimal,  _
                    ByVal F4806With07 As Decimal,  _
                    ByVal F4806With08 As Decimal,  _
                    ByVal F4806With09 As Decimal,  _
                    ByVal F4806With10 As Decimal,  _
                    ByVal F4806With11 As Decimal,  _
                    ByVal F4806DLine8A As Boolean,  _
                    ByVal F4806DLine8B As Boolean,  _
                    ByVal F4806DLine8C As Boolean,  _
                    ByVal F4806DLine8D As Boolean,  _
                    ByVal F4806DLine9A As Boolean,  _
                    ByVal F4806DLine9B As Boolean,  _
                    ByVal F4806DLine9C As Boolean,  _
                    ByVal F4806DLine9D As String,  _
                    ByVal ControlNumber As String,  _
                    ByVal F4806XAmended As Short,  _
                    ByVal AmendedDate As String) As tblElectronicFilingRow
            Dim rowtblElectronicFilingRow As tblElectronicFilingRow = CType(Me.NewRow,tblElectronicFilingRow)
            Dim columnValuesArray() As Object = New Object() {CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhysicalAddress1, CompanyPhysicalAddress2, CompanyPhysicalCity, CompanyPhysicalState, CompanyPhysicalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, CompanyBankAcct, ContactPerson, ContactPhone, ContactEmail, CompanyPIN, CompanyIndustrialCode, F4806XID, EntityID, F4806XType, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness, BankAcctNumber, F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806Paid10, F4806Paid11, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, F4806With10, F4806With11, F4806DLine8A, F4806DLine8B, F4806DLine8C, F4806DLine8D, F4806DLine9A, F4806DLine9B, F4806DLine9C, F4806DLine9D, ControlNumber, F4806XAmended, AmendedDate}
            rowtblElectronicFilingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblElectronicFilingRow)
            Return rowtblElectronicFilingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblElectronicFilingDataTable = CType(MyBase.Clone,tblElectronicFilingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblElectronicFilingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnCompanyPostalAddress1 = MyBase.Columns("CompanyPostalAddress1")
            Me.columnCompanyPostalAddress2 = MyBase.Columns("CompanyPostalAddress2")
            Me.columnCompanyPostalCity = MyBase.Columns("CompanyPostalCity")
            Me.columnCompanyPostalState = MyBase.Columns("CompanyPostalState")
            Me.columnCompanyPostalZip = MyBase.Columns("CompanyPostalZip")
            Me.columnCompanyPhysicalAddress1 = MyBase.Columns("CompanyPhysicalAddress1")
            Me.columnCompanyPhysicalAddress2 = MyBase.Columns("CompanyPhysicalAddress2")
            Me.columnCompanyPhysicalCity = MyBase.Columns("CompanyPhysicalCity")
            Me.columnCompanyPhysicalState = MyBase.Columns("CompanyPhysicalState")
            Me.columnCompanyPhysicalZip = MyBase.Columns("CompanyPhysicalZip")
            Me.columnCompanyPhone = MyBase.Columns("CompanyPhone")
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnCompanyTaxYear = MyBase.Columns("CompanyTaxYear")
            Me.columnCompanyBankAcct = MyBase.Columns("CompanyBankAcct")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnCompanyPIN = MyBase.Columns("CompanyPIN")
            Me.columnCompanyIndustrialCode = MyBase.Columns("CompanyIndustrialCode")
            Me.columnF4806XID = MyBase.Columns("F4806XID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnF4806XType = MyBase.Columns("F4806XType")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZip = MyBase.Columns("PayeeZip")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnBankAcctNumber = MyBase.Columns("BankAcctNumber")
            Me.columnF4806Paid01 = MyBase.Columns("F4806Paid01")
            Me.columnF4806Paid02 = MyBase.Columns("F4806Paid02")
            Me.columnF4806Paid03 = MyBase.Columns("F4806Paid03")
            Me.columnF4806Paid04 = MyBase.Columns("F4806Paid04")
            Me.columnF4806Paid05 = MyBase.Columns("F4806Paid05")
            Me.columnF4806Paid06 = MyBase.Columns("F4806Paid06")
            Me.columnF4806Paid07 = MyBase.Columns("F4806Paid07")
            Me.columnF4806Paid08 = MyBase.Columns("F4806Paid08")
            Me.columnF4806Paid09 = MyBase.Columns("F4806Paid09")
            Me.columnF4806Paid10 = MyBase.Columns("F4806Paid10")
            Me.columnF4806Paid11 = MyBase.Columns("F4806Paid11")
            Me.columnF4806With01 = MyBase.Columns("F4806With01")
            Me.columnF4806With02 = MyBase.Columns("F4806With02")
            Me.columnF4806With03 = MyBase.Columns("F4806With03")
            Me.columnF4806With04 = MyBase.Columns("F4806With04")
            Me.columnF4806With05 = MyBase.Columns("F4806With05")
            Me.columnF4806With06 = MyBase.Columns("F4806With06")
            Me.columnF4806With07 = MyBase.Columns("F4806With07")
            Me.columnF4806With08 = MyBase.Columns("F4806With08")
            Me.columnF4806With09 = MyBase.Columns("F4806With09")
            Me.columnF4806With10 = MyBase.Columns("F4806With10")
            Me.columnF4806With11 = MyBase.Columns("F4806With11")
            Me.columnF4806DLine8A = MyBase.Columns("F4806DLine8A")
            Me.columnF4806DLine8B = MyBase.Columns("F4806DLine8B")
            Me.columnF4806DLine8C = MyBase.Columns("F4806DLine8C")
            Me.columnF4806DLine8D = MyBase.Columns("F4806DLine8D")
            Me.columnF4806DLine9A = MyBase.Columns("F4806DLine9A")
            Me.columnF4806DLine9B = MyBase.Columns("F4806DLine9B")
            Me.columnF4806DLine9C = MyBase.Columns("F4806DLine9C")
            Me.columnF4806DLine9D = MyBase.Columns("F4806DLine9D")
            Me.columnControlNumber = MyBase.Columns("ControlNumber")
            Me.columnF4806XAmended = MyBase.Columns("F4806XAmended")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnCompanyPostalAddress1 = New Global.System.Data.DataColumn("CompanyPostalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress1)
            Me.columnCompanyPostalAddress2 = New Global.System.Data.DataColumn("CompanyPostalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress2)
            Me.columnCompanyPostalCity = New Global.System.Data.DataColumn("CompanyPostalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalCity)
            Me.columnCompanyPostalState = New Global.System.Data.DataColumn("CompanyPostalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalState)
            Me.columnCompanyPostalZip = New Global.System.Data.DataColumn("CompanyPostalZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalZip)
            Me.columnCompanyPhysicalAddress1 = New Global.System.Data.DataColumn("CompanyPhysicalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhysicalAddress1)
            Me.columnCompanyPhysicalAddress2 = New Global.System.Data.DataColumn("CompanyPhysicalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhysicalAddress2)
            Me.columnCompanyPhysicalCity = New Global.System.Data.DataColumn("CompanyPhysicalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhysicalCity)
            Me.columnCompanyPhysicalState = New Global.System.Data.DataColumn("CompanyPhysicalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhysicalState)
            Me.columnCompanyPhysicalZip = New Global.System.Data.DataColumn("CompanyPhysicalZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhysicalZip)
            Me.columnCompanyPhone = New Global.System.Data.DataColumn("CompanyPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhone)
            Me.columnCompanyTypeofBusiness = New Global.System.Data.DataColumn("CompanyTypeofBusiness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTypeofBusiness)
            Me.columnCompanyTaxYear = New Global.System.Data.DataColumn("CompanyTaxYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTaxYear)
            Me.columnCompanyBankAcct = New Global.System.Data.DataColumn("CompanyBankAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyBankAcct)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnContactEmail = New Global.System.Data.DataColumn("ContactEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactEmail)
            Me.columnCompanyPIN = New Global.System.Data.DataColumn("CompanyPIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPIN)
            Me.columnCompanyIndustrialCode = New Global.System.Data.DataColumn("CompanyIndustrialCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIndustrialCode)
            Me.columnF4806XID = New Global.System.Data.DataColumn("F4806XID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806XID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnF4806XType = New Global.System.Data.DataColumn("F4806XType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806XType)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnPayeeCode = New Global.System.Data.DataColumn("PayeeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCode)
            Me.columnPayeeAddress1 = New Global.System.Data.DataColumn("PayeeAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1)
            Me.columnPayeeAddress2 = New Global.System.Data.DataColumn("PayeeAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress2)
            Me.columnPayeeCity = New Global.System.Data.DataColumn("PayeeCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCity)
            Me.columnPayeeState = New Global.System.Data.DataColumn("PayeeState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeState)
            Me.columnPayeeZip = New Global.System.Data.DataColumn("PayeeZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZip)
            Me.columnTypeOfBusiness = New Global.System.Data.DataColumn("TypeOfBusiness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusiness)
            Me.columnBankAcctNumber = New Global.System.Data.DataColumn("BankAcctNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAcctNumber)
            Me.columnF4806Paid01 = New Global.System.Data.DataColumn("F4806Paid01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid01)
            Me.columnF4806Paid02 = New Global.System.Data.DataColumn("F4806Paid02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid02)
            Me.columnF4806Paid03 = New Global.System.Data.DataColumn("F4806Paid03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid03)
            Me.columnF4806Paid04 = New Global.System.Data.DataColumn("F4806Paid04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid04)
            Me.columnF4806Paid05 = New Global.System.Data.DataColumn("F4806Paid05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid05)
            Me.columnF4806Paid06 = New Global.System.Data.DataColumn("F4806Paid06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid06)
            Me.columnF4806Paid07 = New Global.System.Data.DataColumn("F4806Paid07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid07)
            Me.columnF4806Paid08 = New Global.System.Data.DataColumn("F4806Paid08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid08)
            Me.columnF4806Paid09 = New Global.System.Data.DataColumn("F4806Paid09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid09)
            Me.columnF4806Paid10 = New Global.System.Data.DataColumn("F4806Paid10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid10)
            Me.columnF4806Paid11 = New Global.System.Data.DataColumn("F4806Paid11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid11)
            Me.columnF4806With01 = New Global.System.Data.DataColumn("F4806With01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With01)
            Me.columnF4806With02 = New Global.System.Data.DataColumn("F4806With02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With02)
            Me.columnF4806With03 = New Global.System.Data.DataColumn("F4806With03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With03)
            Me.columnF4806With04 = New Global.System.Data.DataColumn("F4806With04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With04)
            Me.columnF4806With05 = New Global.System.Data.DataColumn("F4806With05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With05)
            Me.columnF4806With06 = New Global.System.Data.DataColumn("F4806With06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With06)
            Me.columnF4806With07 = New Global.System.Data.DataColumn("F4806With07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With07)
            Me.columnF4806With08 = New Global.System.Data.DataColumn("F4806With08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With08)
            Me.columnF4806With09 = New Global.System.Data.DataColumn("F4806With09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With09)
            Me.columnF4806With10 = New Global.System.Data.DataColumn("F4806With10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With10)
            Me.columnF4806With11 = New Global.System.Data.DataColumn("F4806With11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With11)
            Me.columnF4806DLine8A = New Global.System.Data.DataColumn("F4806DLine8A", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine8A)
            Me.columnF4806DLine8B = New Global.System.Data.DataColumn("F4806DLine8B", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine8B)
            Me.columnF4806DLine8C = New Global.System.Data.DataColumn("F4806DLine8C", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine8C)
            Me.columnF4806DLine8D = New Global.System.Data.DataColumn("F4806DLine8D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine8D)
            Me.columnF4806DLine9A = New Global.System.Data.DataColumn("F4806DLine9A", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine9A)
            Me.columnF4806DLine9B = New Global.System.Data.DataColumn("F4806DLine9B", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine9B)
            Me.columnF4806DLine9C = New Global.System.Data.DataColumn("F4806DLine9C", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine9C)
            Me.columnF4806DLine9D = New Global.System.Data.DataColumn("F4806DLine9D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine9D)
            Me.columnControlNumber = New Global.System.Data.DataColumn("ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNumber)
            Me.columnF4806XAmended = New Global.System.Data.DataColumn("F4806XAmended", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806XAmended)
            Me.columnAmendedDate = New Global.System.Data.DataColumn("AmendedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDate)
            Me.columnCompanyName.MaxLength = 50
            Me.columnCompanyIDNumber.MaxLength = 9
            Me.columnCompanyPostalAddress1.MaxLength = 50
            Me.columnCompanyPostalAddress2.MaxLength = 50
            Me.columnCompanyPostalCity.MaxLength = 35
            Me.columnCompanyPostalState.MaxLength = 2
            Me.columnCompanyPostalZip.MaxLength = 9
            Me.columnCompanyPhysicalAddress1.MaxLength = 50
            Me.columnCompanyPhysicalAddress2.MaxLength = 50
            Me.columnCompanyPhysicalCity.MaxLength = 35
            Me.columnCompanyPhysicalState.MaxLength = 2
            Me.columnCompanyPhysicalZip.MaxLength = 9
            Me.columnCompanyPhone.MaxLength = 10
            Me.columnCompanyTaxYear.MaxLength = 4
            Me.columnCompanyBankAcct.MaxLength = 50
            Me.columnContactPerson.MaxLength = 100
            Me.columnContactPhone.MaxLength = 10
            Me.columnContactEmail.MaxLength = 100
            Me.columnCompanyPIN.MaxLength = 4
            Me.columnCompanyIndustrialCode.MaxLength = 4
            Me.columnF4806XType.MaxLength = 255
            Me.columnName.MaxLength = 255
            Me.columnSocialSecurityNo.MaxLength = 255
            Me.columnPayeeCode.MaxLength = 255
            Me.columnPayeeAddress1.MaxLength = 255
            Me.columnPayeeAddress2.MaxLength = 255
            Me.columnPayeeCity.MaxLength = 255
            Me.columnPayeeState.MaxLength = 255
            Me.columnPayeeZip.MaxLength = 255
            Me.columnBankAcctNumber.MaxLength = 255
            Me.columnF4806DLine9D.MaxLength = 255
            Me.columnControlNumber.MaxLength = 255
            Me.columnAmendedDate.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblElectronicFilingRow() As tblElectronicFilingRow
            Return CType(Me.NewRow,tblElectronicFilingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblElectronicFilingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblElectronicFilingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblElectronicFilingRowChanged(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblElectronicFilingRowChanging(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblElectronicFilingRowDeleted(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
        End Sub
        
    End Class
    
End Class
