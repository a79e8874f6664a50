Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF4806X_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806X_rptRow)
        
        Private columnEntityID As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        
        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn
        
        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn
        
        Private columnCompanyPostalCity As Global.System.Data.DataColumn
        
        Private columnCompanyPostalState As Global.System.Data.DataColumn
        
        Private columnCompanyPostalZip As Global.System.Data.DataColumn
        
        Private columnCompanyPhone As Global.System.Data.DataColumn
        
        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn
        
        Private columnCompanyTaxYear As Global.System.Data.DataColumn
        
        Private columnCompanyBankAcct As Global.System.Data.DataColumn
        
        Private columnContactPerson As Global.System.Data.DataColumn
        
        Private columnContactPhone As Global.System.Data.DataColumn
        
        Private columnContactEmail As Global.System.Data.DataColumn
        
        Private columnCompanyPIN As Global.System.Data.DataColumn
        
        Private columnCompanyIndustrialCode As Global.System.Data.DataColumn
        
        Private columnPayeeID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        
        Private columnPayeeCode As Global.System.Data.DataColumn
        
        Private columnPayeeAddress1 As Global.System.Data.DataColumn
        
        Private columnPayeeAddress2 As Global.System.Data.DataColumn
        
        Private columnPayeeCity As Global.System.Data.DataColumn
        
        Private columnPayeeState As Global.System.Data.DataColumn
        
        Private columnPayeeZip As Global.System.Data.DataColumn
        
        Private columnPayeePhone As Global.System.Data.DataColumn
        
        Private columnTypeOfBusiness As Global.System.Data.DataColumn
        
        Private columnTypeOfWithholding As Global.System.Data.DataColumn
        
        Private columnTypeOfEntity As Global.System.Data.DataColumn
        
        Private columnEngaged As Global.System.Data.DataColumn
        
        Private columnResidency As Global.System.Data.DataColumn
        
        Private columnCitizenship As Global.System.Data.DataColumn
        
        Private columnPayeeActive As Global.System.Data.DataColumn
        
        Private columnBanckAccountID As Global.System.Data.DataColumn
        
        Private columnAcctNumber As Global.System.Data.DataColumn
        
        Private columnAcctDesc As Global.System.Data.DataColumn
        
        Private columnF4806XType As Global.System.Data.DataColumn
        
        Private columnF4806Paid01 As Global.System.Data.DataColumn
        
        Private columnF4806Paid02 As Global.System.Data.DataColumn
        
        Private columnF4806Paid03 As Global.System.Data.DataColumn
        
        Private columnF4806Paid04 As Global.System.Data.DataColumn
        
        Private columnF4806Paid05 As Global.System.Data.DataColumn
        
        Private columnF4806Paid06 As Global.System.Data.DataColumn
        
        Private columnF4806Paid07 As Global.System.Data.DataColumn
        
        Private columnF4806Paid08 As Global.System.Data.DataColumn
        
        Private columnF4806Paid09 As Global.System.Data.DataColumn
        
        Private columnF4806Paid10 As Global.System.Data.DataColumn
        
        Private columnF4806Paid11 As Global.System.Data.DataColumn
        
        Private columnF4806With01 As Global.System.Data.DataColumn
        
        Private columnF4806With02 As Global.System.Data.DataColumn
        
        Private columnF4806With03 As Global.System.Data.DataColumn
        
        Private columnF4806With04 As Global.System.Data.DataColumn
        
        Private columnF4806With05 As Global.System.Data.DataColumn
        
        Private columnF4806With06 As Global.System.Data.DataColumn
        
        Private columnF4806With07 As Global.System.Data.DataColumn
        
        Private columnF4806With08 As Global.System.Data.DataColumn
        
        Private columnF4806With09 As Global.System.Data.DataColumn
        
        Private columnF4806With10 As Global.System.Data.DataColumn
        
        Private columnF4806With11 As Global.System.Data.DataColumn
        
        Private columnF4806DLine8A As Global.System.Data.DataColumn
        
        Private columnF4806DLine8B As Global.System.Data.DataColumn
        
        Private columnF4806DLine8C As Global.System.Data.DataColumn
        
        Private columnF4806DLine8D As Global.System.Data.DataColumn
        
        Private columnF4806DLine9A As Global.System.Data.DataColumn
        
        Private columnF4806DLine9B As Global.System.Data.DataColumn
        
        Private columnF4806DLine9C As Global.System.Data.DataColumn
        
        Private columnF4806DLine9D As Global.System.Data.DataColumn
        
        Private columnControlNumber As Global.System.Data.DataColumn
        
        Private columnEFiled As Global.System.Data.DataColumn
        
        Private columnF4806XAmended As Global.System.Data.DataColumn
        
        Private columnF4806XDuplicate As Global.System.Data.DataColumn
        
        Private columnAmendedDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcctNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcctDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806XTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806DLine8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806DLine8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806DLine8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806DLine8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806DLine9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806DLine9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806DLine9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806DLine9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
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
        Public ReadOnly Property F4806XAmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XAmended
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806XDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XDuplicate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806X_rptRow
            Get
                Return CType(Me.Rows(index),tblF4806X_rptRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF4806X_rptRowChanging As tblF4806X_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF4806X_rptRowChanged As tblF4806X_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF4806X_rptRowDeleting As tblF4806X_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF4806X_rptRowDeleted As tblF4806X_rptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblF4806X_rptRow(ByVal row As tblF4806X_rptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblF4806X_rptRow( _
                    ByVal EntityID As Integer,  _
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
                    ByVal CompanyBankAcct As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal ContactEmail As String,  _
                    ByVal CompanyPIN As String,  _
                    ByVal CompanyIndustrialCode As String,  _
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
                    ByVal PayeeActive As Boolean,  _
                    ByVal BanckAccountID As Integer,  _
                    ByVal AcctNumber As String,  _
                    ByVal AcctDesc As String,  _
                    ByVal F4806XType As String,  _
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
                    ByVal F4806DLine9D As Boolean,  _
                    ByVal ControlNumber As String,  _
                    ByVal EFiled As Boolean,  _
                    ByVal F4806XAmended As Boolean,  _
                    ByVal F4806XDuplicate As Boolean,  _
                    ByVal AmendedDate As String) As tblF4806X_rptRow
            Dim rowtblF4806X_rptRow As tblF4806X_rptRow = CType(Me.NewRow,tblF4806X_rptRow)
            Dim columnValuesArray() As Object = New Object() {EntityID, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, CompanyBankAcct, ContactPerson, ContactPhone, ContactEmail, CompanyPIN, CompanyIndustrialCode, Nothing, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, PayeePhone, TypeOfBusiness, TypeOfWithholding, TypeOfEntity, Engaged, Residency, Citizenship, PayeeActive, BanckAccountID, AcctNumber, AcctDesc, F4806XType, F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806Paid10, F4806Paid11, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, F4806With10, F4806With11, F4806DLine8A, F4806DLine8B, F4806DLine8C, F4806DLine8D, F4806DLine9A, F4806DLine9B, F4806DLine9C, F4806DLine9D, ControlNumber, EFiled, F4806XAmended, F4806XDuplicate, AmendedDate}
            rowtblF4806X_rptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF4806X_rptRow)
            Return rowtblF4806X_rptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806X_rptDataTable = CType(MyBase.Clone,tblF4806X_rptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806X_rptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEntityID = MyBase.Columns("EntityID")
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
            Me.columnCompanyBankAcct = MyBase.Columns("CompanyBankAcct")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnCompanyPIN = MyBase.Columns("CompanyPIN")
            Me.columnCompanyIndustrialCode = MyBase.Columns("CompanyIndustrialCode")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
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
            Me.columnPayeeActive = MyBase.Columns("PayeeActive")
            Me.columnBanckAccountID = MyBase.Columns("BanckAccountID")
            Me.columnAcctNumber = MyBase.Columns("AcctNumber")
            Me.columnAcctDesc = MyBase.Columns("AcctDesc")
            Me.columnF4806XType = MyBase.Columns("F4806XType")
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
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnF4806XAmended = MyBase.Columns("F4806XAmended")
            Me.columnF4806XDuplicate = MyBase.Columns("F4806XDuplicate")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
        End Sub
        
    End Class
    
End Class
