Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblElectronicFilingDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblElectronicFilingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddtblElectronicFilingRow( _
                    ByVal EntityID As Integer,  _
                    ByVal PayeeID As Integer,  _
                    ByVal Name As String,  _
                    ByVal SocialSecurityNo As String,  _
                    ByVal PayeeCode As String,  _
                    ByVal PayeeAddress1 As String,  _
                    ByVal PayeeAddress2 As String,  _
                    ByVal PayeeCity As String,  _
                    ByVal PayeeState As String,  _
                    ByVal PayeeZip As String,  _
                    ByVal TypeOfBusiness As Integer,  _
                    ByVal CustomerNo As String,  _
                    ByVal Line01Acc As String,  _
                    ByVal Line01Tot As Decimal,  _
                    ByVal Line01Int As Decimal,  _
                    ByVal Line02Acc As String,  _
                    ByVal Line02Tot As Decimal,  _
                    ByVal Line02Int As Decimal,  _
                    ByVal Line03Acc As String,  _
                    ByVal Line03Tot As Decimal,  _
                    ByVal Line03Int As Decimal,  _
                    ByVal Line04Acc As String,  _
                    ByVal Line04Tot As Decimal,  _
                    ByVal Line04Int As Decimal,  _
                    ByVal Line05Acc As String,  _
                    ByVal Line05Tot As Decimal,  _
                    ByVal Line05Int As Decimal,  _
                    ByVal Line06Acc As String,  _
                    ByVal Line06Tot As Decimal,  _
                    ByVal Line06Int As Decimal,  _
                    ByVal Line07Acc As String,  _
                    ByVal Line07Tot As Decimal,  _
                    ByVal Line07Int As Decimal,  _
                    ByVal Line08Acc As String,  _
                    ByVal Line08Tot As Decimal,  _
                    ByVal Line08Int As Decimal,  _
                    ByVal Line09Acc As String,  _
                    ByVal Line09Tot As Decimal,  _
                    ByVal Line09Int As Decimal,  _
                    ByVal Line10Acc As String,  _
                    ByVal Line10Tot As Decimal,  _
                    ByVal Line10Int As Decimal,  _
                    ByVal ControlNo As String,  _
                    ByVal EFiled As Boolean,  _
                    ByVal EfiledDate As Date,  _
                    ByVal AmendedDate As String,  _
                    ByVal F4807DDup As Boolean,  _
                    ByVal Amended As Short,  _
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
                    ByVal CompanyIndustrialCode As String) As tblElectronicFilingRow
            Dim rowtblElectronicFilingRow As tblElectronicFilingRow = CType(Me.NewRow,tblElectronicFilingRow)
            Dim columnValuesArray() As Object = New Object() {EntityID, PayeeID, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness, CustomerNo, Line01Acc, Line01Tot, Line01Int, Line02Acc, Line02Tot, Line02Int, Line03Acc, Line03Tot, Line03Int, Line04Acc, Line04Tot, Line04Int, Line05Acc, Line05Tot, Line05Int, Line06Acc, Line06Tot, Line06Int, Line07Acc, Line07Tot, Line07Int, Line08Acc, Line08Tot, Line08Int, Line09Acc, Line09Tot, Line09Int, Line10Acc, Line10Tot, Line10Int, ControlNo, EFiled, EfiledDate, AmendedDate, F4807DDup, Amended, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhysicalAddress1, CompanyPhysicalAddress2, CompanyPhysicalCity, CompanyPhysicalState, CompanyPhysicalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, CompanyBankAcct, ContactPerson, ContactPhone, ContactEmail, CompanyPIN, CompanyIndustrialCode}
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
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZip = MyBase.Columns("PayeeZip")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnCustomerNo = MyBase.Columns("CustomerNo")
            Me.columnLine01Acc = MyBase.Columns("Line01Acc")
            Me.columnLine01Tot = MyBase.Columns("Line01Tot")
            Me.columnLine01Int = MyBase.Columns("Line01Int")
            Me.columnLine02Acc = MyBase.Columns("Line02Acc")
            Me.columnLine02Tot = MyBase.Columns("Line02Tot")
            Me.columnLine02Int = MyBase.Columns("Line02Int")
            Me.columnLine03Acc = MyBase.Columns("Line03Acc")
            Me.columnLine03Tot = MyBase.Columns("Line03Tot")
            Me.columnLine03Int = MyBase.Columns("Line03Int")
            Me.columnLine04Acc = MyBase.Columns("Line04Acc")
            Me.columnLine04Tot = MyBase.Columns("Line04Tot")
            Me.columnLine04Int = MyBase.Columns("Line04Int")
            Me.columnLine05Acc = MyBase.Columns("Line05Acc")
            Me.columnLine05Tot = MyBase.Columns("Line05Tot")
            Me.columnLine05Int = MyBase.Columns("Line05Int")
            Me.columnLine06Acc = MyBase.Columns("Line06Acc")
            Me.columnLine06Tot = MyBase.Columns("Line06Tot")
            Me.columnLine06Int = MyBase.Columns("Line06Int")
            Me.columnLine07Acc = MyBase.Columns("Line07Acc")
            Me.columnLine07Tot = MyBase.Columns("Line07Tot")
            Me.columnLine07Int = MyBase.Columns("Line07Int")
            Me.columnLine08Acc = MyBase.Columns("Line08Acc")
            Me.columnLine08Tot = MyBase.Columns("Line08Tot")
            Me.columnLine08Int = MyBase.Columns("Line08Int")
            Me.columnLine09Acc = MyBase.Columns("Line09Acc")
            Me.columnLine09Tot = MyBase.Columns("Line09Tot")
            Me.columnLine09Int = MyBase.Columns("Line09Int")
            Me.columnLine10Acc = MyBase.Columns("Line10Acc")
            Me.columnLine10Tot = MyBase.Columns("Line10Tot")
            Me.columnLine10Int = MyBase.Columns("Line10Int")
            Me.columnControlNo = MyBase.Columns("ControlNo")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
            Me.columnF4807DDup = MyBase.Columns("F4807DDup")
            Me.columnAmended = MyBase.Columns("Amended")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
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
            Me.columnCustomerNo = New Global.System.Data.DataColumn("CustomerNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerNo)
            Me.columnLine01Acc = New Global.System.Data.DataColumn("Line01Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Acc)
            Me.columnLine01Tot = New Global.System.Data.DataColumn("Line01Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Tot)
            Me.columnLine01Int = New Global.System.Data.DataColumn("Line01Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Int)
            Me.columnLine02Acc = New Global.System.Data.DataColumn("Line02Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Acc)
            Me.columnLine02Tot = New Global.System.Data.DataColumn("Line02Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Tot)
            Me.columnLine02Int = New Global.System.Data.DataColumn("Line02Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Int)
            Me.columnLine03Acc = New Global.System.Data.DataColumn("Line03Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Acc)
            Me.columnLine03Tot = New Global.System.Data.DataColumn("Line03Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Tot)
            Me.columnLine03Int = New Global.System.Data.DataColumn("Line03Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Int)
            Me.columnLine04Acc = New Global.System.Data.DataColumn("Line04Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Acc)
            Me.columnLine04Tot = New Global.System.Data.DataColumn("Line04Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Tot)
            Me.columnLine04Int = New Global.System.Data.DataColumn("Line04Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Int)
            Me.columnLine05Acc = New Global.System.Data.DataColumn("Line05Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Acc)
            Me.columnLine05Tot = New Global.System.Data.DataColumn("Line05Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Tot)
            Me.columnLine05Int = New Global.System.Data.DataColumn("Line05Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Int)
            Me.columnLine06Acc = New Global.System.Data.DataColumn("Line06Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Acc)
            Me.columnLine06Tot = New Global.System.Data.DataColumn("Line06Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Tot)
            Me.columnLine06Int = New Global.System.Data.DataColumn("Line06Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Int)
            Me.columnLine07Acc = New Global.System.Data.DataColumn("Line07Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Acc)
            Me.columnLine07Tot = New Global.System.Data.DataColumn("Line07Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Tot)
            Me.columnLine07Int = New Global.System.Data.DataColumn("Line07Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Int)
            Me.columnLine08Acc = New Global.System.Data.DataColumn("Line08Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Acc)
            Me.columnLine08Tot = New Global.System.Data.DataColumn("Line08Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Tot)
            Me.columnLine08Int = New Global.System.Data.DataColumn("Line08Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Int)
            Me.columnLine09Acc = New Global.System.Data.DataColumn("Line09Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Acc)
            Me.columnLine09Tot = New Global.System.Data.DataColumn("Line09Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Tot)
            Me.columnLine09Int = New Global.System.Data.DataColumn("Line09Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Int)
            Me.columnLine10Acc = New Global.System.Data.DataColumn("Line10Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Acc)
            Me.columnLine10Tot = New Global.System.Data.DataColumn("Line10Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Tot)
            Me.columnLine10Int = New Global.System.Data.DataColumn("Line10Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Int)
            Me.columnControlNo = New Global.System.Data.DataColumn("ControlNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNo)
            Me.columnEFiled = New Global.System.Data.DataColumn("EFiled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFiled)
            Me.columnEfiledDate = New Global.System.Data.DataColumn("EfiledDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledDate)
            Me.columnAmendedDate = New Global.System.Data.DataColumn("AmendedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDate)
            Me.columnF4807DDup = New Global.System.Data.DataColumn("F4807DDup", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807DDup)
            Me.columnAmended = New Global.System.Data.DataColumn("Amended", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmended)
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
            Me.columnName.MaxLength = 255
            Me.columnSocialSecurityNo.MaxLength = 255
            Me.columnPayeeCode.MaxLength = 255
            Me.columnPayeeAddress1.MaxLength = 255
            Me.columnPayeeAddress2.MaxLength = 255
            Me.columnPayeeCity.MaxLength = 255
            Me.columnPayeeState.MaxLength = 255
            Me.columnPayeeZip.MaxLength = 255
            Me.columnCustomerNo.MaxLength = 255
            Me.columnLine01Acc.MaxLength = 255
            Me.columnLine02Acc.MaxLength = 255
            Me.columnLine03Acc.MaxLength = 255
            Me.columnLine04Acc.MaxLength = 255
            Me.columnLine05Acc.MaxLength = 255
            Me.columnLine06Acc.MaxLength = 255
            Me.columnLine07Acc.MaxLength = 255
            Me.columnLine08Acc.MaxLength = 255
            Me.columnLine09Acc.MaxLength = 255
            Me.columnLine10Acc.MaxLength = 255
            Me.columnControlNo.MaxLength = 255
            Me.columnAmendedDate.MaxLength = 255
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
            If (Not (Me.tblElectronicFilingRowChangedEvent) Is Nothing) Then
                RaiseEvent tblElectronicFilingRowChanged(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblElectronicFilingRowChangingEvent) Is Nothing) Then
                RaiseEvent tblElectronicFilingRowChanging(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblElectronicFilingRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblElectronicFilingRowDeleted(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblElectronicFilingRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblElectronicFilingRowDeleting(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblElectronicFilingRow(ByVal row As tblElectronicFilingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
