Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRptF4807DDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRptF4807DRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line04IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line05AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line05TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Tot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line05IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line06AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line06TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Tot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line06IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line07AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line07TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Tot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line07IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line08AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line08TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Tot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line08IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line09AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line09TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Tot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line09IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line10AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Acc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line10TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Tot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Line10IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ControlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4807DDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807DDup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblRptF4807DRow
            Get
                Return CType(Me.Rows(index),tblRptF4807DRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblRptF4807DRow(ByVal row As tblRptF4807DRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblRptF4807DRow( _
                    ByVal CompanyName As String,  _
                    ByVal CompanyIDNumber As String,  _
                    ByVal CompanyPostalAddress1 As String,  _
                    ByVal CompanyPostalAddress2 As String,  _
                    ByVal CompanyPostalCity As String,  _
                    ByVal CompanyPostalState As String,  _
                    ByVal CompanyPostalZip As String,  _
                    ByVal CompanyPhone As String,  _
                    ByVal CompanyTypeofBusiness As Integer,  _
                    ByVal CompanyTaxYear As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal Name As String,  _
                    ByVal SocialSecurityNo As String,  _
                    ByVal PayeeCode As String,  _
                    ByVal PayeeAddress1 As String,  _
                    ByVal PayeeAddress2 As String,  _
                    ByVal PayeeCity As String,  _
                    ByVal PayeeState As String,  _
                    ByVal PayeeZip As String,  _
                    ByVal PayeePhone As String,  _
                    ByVal TypeOfBusiness As Integer,  _
                    ByVal TypeOfWithholding As Integer,  _
                    ByVal TypeOfEntity As Integer,  _
                    ByVal Engaged As Boolean,  _
                    ByVal Residency As Integer,  _
                    ByVal Citizenship As Integer,  _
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
                    ByVal F4807DDup As Boolean) As tblRptF4807DRow
            Dim rowtblRptF4807DRow As tblRptF4807DRow = CType(Me.NewRow,tblRptF4807DRow)
            Dim columnValuesArray() As Object = New Object() {CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, ContactPerson, ContactPhone, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, PayeePhone, TypeOfBusiness, TypeOfWithholding, TypeOfEntity, Engaged, Residency, Citizenship, CustomerNo, Line01Acc, Line01Tot, Line01Int, Line02Acc, Line02Tot, Line02Int, Line03Acc, Line03Tot, Line03Int, Line04Acc, Line04Tot, Line04Int, Line05Acc, Line05Tot, Line05Int, Line06Acc, Line06Tot, Line06Int, Line07Acc, Line07Tot, Line07Int, Line08Acc, Line08Tot, Line08Int, Line09Acc, Line09Tot, Line09Int, Line10Acc, Line10Tot, Line10Int, ControlNo, EFiled, EfiledDate, AmendedDate, F4807DDup}
            rowtblRptF4807DRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblRptF4807DRow)
            Return rowtblRptF4807DRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblRptF4807DDataTable = CType(MyBase.Clone,tblRptF4807DDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblRptF4807DDataTable()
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
            Me.columnCompanyPhone = MyBase.Columns("CompanyPhone")
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnCompanyTaxYear = MyBase.Columns("CompanyTaxYear")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZip = MyBase.Columns("PayeeZip")
            Me.columnPayeePhone = MyBase.Columns("PayeePhone")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnTypeOfWithholding = MyBase.Columns("TypeOfWithholding")
            Me.columnTypeOfEntity = MyBase.Columns("TypeOfEntity")
            Me.columnEngaged = MyBase.Columns("Engaged")
            Me.columnResidency = MyBase.Columns("Residency")
            Me.columnCitizenship = MyBase.Columns("Citizenship")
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
        End Sub
        
    End Class
    
End Class
