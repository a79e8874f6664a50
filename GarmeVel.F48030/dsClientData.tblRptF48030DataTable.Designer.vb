Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRptF48030DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRptF48030Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F48030_C7_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L11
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblRptF48030Row
            Get
                Return CType(Me.Rows(index),tblRptF48030Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblRptF48030RowChanging As tblRptF48030RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblRptF48030RowChanged As tblRptF48030RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblRptF48030RowDeleting As tblRptF48030RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblRptF48030RowDeleted As tblRptF48030RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblRptF48030Row(ByVal row As tblRptF48030Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblRptF48030Row( _
                    ByVal EntityID As Integer,  _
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
                    ByVal CreatedBy As Integer,  _
                    ByVal CreatedDateTime As Date,  _
                    ByVal ContactEmail As String,  _
                    ByVal CompanyPIN As String,  _
                    ByVal CompanyMuninID As Integer,  _
                    ByVal CompanyIndustrialCode As String,  _
                    ByVal ChangeOfAddress As Integer,  _
                    ByVal SameAsPostal As Boolean,  _
                    ByVal F48030_C1_L01 As Decimal,  _
                    ByVal F48030_C1_L02 As Decimal,  _
                    ByVal F48030_C1_L03 As Decimal,  _
                    ByVal F48030_C1_L04 As Decimal,  _
                    ByVal F48030_C1_L05 As Decimal,  _
                    ByVal F48030_C1_L06 As Decimal,  _
                    ByVal F48030_C1_L07 As Decimal,  _
                    ByVal F48030_C1_L08 As Decimal,  _
                    ByVal F48030_C1_Total As Decimal,  _
                    ByVal F48030_C1_L09 As Decimal,  _
                    ByVal F48030_C1_L10 As Decimal,  _
                    ByVal F48030_C2_L01 As Decimal,  _
                    ByVal F48030_C2_L02 As Decimal,  _
                    ByVal F48030_C2_L03 As Decimal,  _
                    ByVal F48030_C2_L04 As Decimal,  _
                    ByVal F48030_C2_L06 As Decimal,  _
                    ByVal F48030_C2_L05 As Decimal,  _
                    ByVal F48030_C2_L07 As Decimal,  _
                    ByVal F48030_C2_L08 As Decimal,  _
                    ByVal F48030_C2_L09 As Decimal,  _
                    ByVal F48030_C2_L10 As Decimal,  _
                    ByVal F48030_C2_Total As Decimal,  _
                    ByVal F48030_C3_L01 As Decimal,  _
                    ByVal F48030_C3_L02 As Decimal,  _
                    ByVal F48030_C3_L03 As Decimal,  _
                    ByVal F48030_C3_L04 As Decimal,  _
                    ByVal F48030_C3_L05 As Decimal,  _
                    ByVal F48030_C3_L06 As Decimal,  _
                    ByVal F48030_C3_L07 As Decimal,  _
                    ByVal F48030_C3_L08 As Decimal,  _
                    ByVal F48030_C3_L09 As Decimal,  _
                    ByVal F48030_C3_L10 As Decimal,  _
                    ByVal F48030_C4_L01 As Decimal,  _
                    ByVal F48030_C4_L02 As Decimal,  _
                    ByVal F48030_C4_L03 As Decimal,  _
                    ByVal F48030_C4_L04 As Decimal,  _
                    ByVal F48030_C4_L05 As Decimal,  _
                    ByVal F48030_C4_L06 As Decimal,  _
                    ByVal F48030_C4_L07 As Decimal,  _
                    ByVal F48030_C4_L09 As Decimal,  _
                    ByVal F48030_C4_L08 As Decimal,  _
                    ByVal F48030_C4_L10 As Decimal,  _
                    ByVal F48030_C5_L01 As Decimal,  _
                    ByVal F48030_C5_L02 As Decimal,  _
                    ByVal F48030_C5_L03 As Decimal,  _
                    ByVal F48030_C5_L04 As Decimal,  _
                    ByVal F48030_C5_L05 As Decimal,  _
                    ByVal F48030_C5_L06 As Decimal,  _
                    ByVal F48030_C5_L07 As Decimal,  _
                    ByVal F48030_C5_L08 As Decimal,  _
                    ByVal F48030_C5_L09 As Decimal,  _
                    ByVal F48030_C5_L10 As Decimal,  _
                    ByVal F48030_C5_Total As Decimal,  _
                    ByVal F48030_C6_L01 As Decimal,  _
                    ByVal F48030_C6_L02 As Decimal,  _
                    ByVal F48030_C6_L03 As Decimal,  _
                    ByVal F48030_C6_L04 As Decimal,  _
                    ByVal F48030_C6_L05 As Decimal,  _
                    ByVal F48030_C6_L06 As Decimal,  _
                    ByVal F48030_C6_L07 As Decimal,  _
                    ByVal F48030_C6_L08 As Decimal,  _
                    ByVal F48030_C6_L09 As Decimal,  _
                    ByVal F48030_C6_L10 As Decimal,  _
                    ByVal F48030_C7_L01 As Decimal,  _
                    ByVal F48030_C7_L02 As Decimal,  _
                    ByVal F48030_C7_L03 As Decimal,  _
                    ByVal F48030_C7_L04 As Decimal,  _
                    ByVal F48030_C7_L05 As Decimal,  _
                    ByVal F48030_C7_L06 As Decimal,  _
                    ByVal F48030_C7_L07 As Decimal,  _
                    ByVal F48030_C7_L08 As Decimal,  _
                    ByVal F48030_C7_L09 As Decimal,  _
                    ByVal F48030_C7_L10 As Decimal,  _
                    ByVal TaxPaid01 As Decimal,  _
                    ByVal TaxPaid02 As Decimal,  _
                    ByVal TaxPaid03 As Decimal,  _
                    ByVal TaxPaid04 As Decimal,  _
                    ByVal TaxPaid05 As Decimal,  _
                    ByVal TaxPaid06 As Decimal,  _
                    ByVal TaxPaid07 As Decimal,  _
                    ByVal TaxPaid08 As Decimal,  _
                    ByVal TaxPaid09 As Decimal,  _
                    ByVal TaxPaid10 As Decimal,  _
                    ByVal TaxPaid11 As Decimal,  _
                    ByVal TaxPaid12 As Decimal,  _
                    ByVal TaxPaidTotal As Decimal,  _
                    ByVal TaxWith01 As Decimal,  _
                    ByVal TaxWith02 As Decimal,  _
                    ByVal TaxWith03 As Decimal,  _
                    ByVal TaxWith04 As Decimal,  _
                    ByVal TaxWith05 As Decimal,  _
                    ByVal TaxWith06 As Decimal,  _
                    ByVal TaxWith07 As Decimal,  _
                    ByVal TaxWith08 As Decimal,  _
                    ByVal TaxWith09 As Decimal,  _
                    ByVal TaxWith10 As Decimal,  _
                    ByVal TaxWith11 As Decimal,  _
                    ByVal TaxWith12 As Decimal,  _
                    ByVal TaxWithTotal As Decimal,  _
                    ByVal TaxDep01 As Decimal,  _
                    ByVal TaxDep02 As Decimal,  _
                    ByVal TaxDep03 As Decimal,  _
                    ByVal TaxDep04 As Decimal,  _
                    ByVal TaxDep05 As Decimal,  _
                    ByVal TaxDep06 As Decimal,  _
                    ByVal TaxDep07 As Decimal,  _
                    ByVal TaxDep08 As Decimal,  _
                    ByVal TaxDep09 As Decimal,  _
                    ByVal TaxDep10 As Decimal,  _
                    ByVal TaxDep11 As Decimal,  _
                    ByVal TaxDep12 As Decimal,  _
                    ByVal TaxDepTotal As Decimal,  _
                    ByVal Diff01 As Decimal,  _
                    ByVal Diff02 As Decimal,  _
                    ByVal Diff03 As Decimal,  _
                    ByVal Diff04 As Decimal,  _
                    ByVal Diff05 As Decimal,  _
                    ByVal Diff06 As Decimal,  _
                    ByVal Diff07 As Decimal,  _
                    ByVal Diff08 As Decimal,  _
                    ByVal Diff09 As Decimal,  _
                    ByVal Diff10 As Decimal,  _
                    ByVal Diff11 As Decimal,  _
                    ByVal Diff12 As Decimal,  _
                    ByVal DiffTotal As Decimal,  _
                    ByVal AmountToPaid As Decimal,  _
                    ByVal CreditForward As Decimal,  _
                    ByVal Amended As Boolean,  _
                    ByVal F48030TypeOfIndustry As String,  _
                    ByVal EFiled As Boolean,  _
                    ByVal EfiledDate As Date,  _
                    ByVal AmendedDate As String,  _
                    ByVal F48030_C1_L11 As Decimal,  _
                    ByVal F48030_C2_L11 As Decimal,  _
                    ByVal F48030_C3_L11 As Decimal,  _
                    ByVal F48030_C4_L11 As Decimal,  _
                    ByVal F48030_C5_L11 As Decimal,  _
                    ByVal F48030_C6_L11 As Decimal,  _
                    ByVal F48030_C7_L11 As Decimal) As tblRptF48030Row
            Dim rowtblRptF48030Row As tblRptF48030Row = CType(Me.NewRow,tblRptF48030Row)
            Dim columnValuesArray() As Object = New Object() {EntityID, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhysicalAddress1, CompanyPhysicalAddress2, CompanyPhysicalCity, CompanyPhysicalState, CompanyPhysicalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, CompanyBankAcct, ContactPerson, ContactPhone, CreatedBy, CreatedDateTime, ContactEmail, CompanyPIN, CompanyMuninID, CompanyIndustrialCode, Nothing, ChangeOfAddress, SameAsPostal, F48030_C1_L01, F48030_C1_L02, F48030_C1_L03, F48030_C1_L04, F48030_C1_L05, F48030_C1_L06, F48030_C1_L07, F48030_C1_L08, F48030_C1_Total, F48030_C1_L09, F48030_C1_L10, F48030_C2_L01, F48030_C2_L02, F48030_C2_L03, F48030_C2_L04, F48030_C2_L06, F48030_C2_L05, F48030_C2_L07, F48030_C2_L08, F48030_C2_L09, F48030_C2_L10, F48030_C2_Total, F48030_C3_L01, F48030_C3_L02, F48030_C3_L03, F48030_C3_L04, F48030_C3_L05, F48030_C3_L06, F48030_C3_L07, F48030_C3_L08, F48030_C3_L09, F48030_C3_L10, F48030_C4_L01, F48030_C4_L02, F48030_C4_L03, F48030_C4_L04, F48030_C4_L05, F48030_C4_L06, F48030_C4_L07, F48030_C4_L09, F48030_C4_L08, F48030_C4_L10, F48030_C5_L01, F48030_C5_L02, F48030_C5_L03, F48030_C5_L04, F48030_C5_L05, F48030_C5_L06, F48030_C5_L07, F48030_C5_L08, F48030_C5_L09, F48030_C5_L10, F48030_C5_Total, F48030_C6_L01, F48030_C6_L02, F48030_C6_L03, F48030_C6_L04, F48030_C6_L05, F48030_C6_L06, F48030_C6_L07, F48030_C6_L08, F48030_C6_L09, F48030_C6_L10, F48030_C7_L01, F48030_C7_L02, F48030_C7_L03, F48030_C7_L04, F48030_C7_L05, F48030_C7_L06, F48030_C7_L07, F48030_C7_L08, F48030_C7_L09, F48030_C7_L10, TaxPaid01, TaxPaid02, TaxPaid03, TaxPaid04, TaxPaid05, TaxPaid06, TaxPaid07, TaxPaid08, TaxPaid09, TaxPaid10, TaxPaid11, TaxPaid12, TaxPaidTotal, TaxWith01, TaxWith02, TaxWith03, TaxWith04, TaxWith05, TaxWith06, TaxWith07, TaxWith08, TaxWith09, TaxWith10, TaxWith11, TaxWith12, TaxWithTotal, TaxDep01, TaxDep02, TaxDep03, TaxDep04, TaxDep05, TaxDep06, TaxDep07, TaxDep08, TaxDep09, TaxDep10, TaxDep11, TaxDep12, TaxDepTotal, Diff01, Diff02, Diff03, Diff04, Diff05, Diff06, Diff07, Diff08, Diff09, Diff10, Diff11, Diff12, DiffTotal, AmountToPaid, CreditForward, Amended, F48030TypeOfIndustry, EFiled, EfiledDate, AmendedDate, F48030_C1_L11, F48030_C2_L11, F48030_C3_L11, F48030_C4_L11, F48030_C5_L11, F48030_C6_L11, F48030_C7_L11}
            rowtblRptF48030Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblRptF48030Row)
            Return rowtblRptF48030Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblRptF48030DataTable = CType(MyBase.Clone,tblRptF48030DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblRptF48030DataTable()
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
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedDateTime = MyBase.Columns("CreatedDateTime")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnCompanyPIN = MyBase.Columns("CompanyPIN")
            Me.columnCompanyMuninID = MyBase.Columns("CompanyMuninID")
            Me.columnCompanyIndustrialCode = MyBase.Columns("CompanyIndustrialCode")
            Me.columnF48030ID = MyBase.Columns("F48030ID")
            Me.columnChangeOfAddress = MyBase.Columns("ChangeOfAddress")
            Me.columnSameAsPostal = MyBase.Columns("SameAsPostal")
            Me.columnF48030_C1_L01 = MyBase.Columns("F48030_C1_L01")
            Me.columnF48030_C1_L02 = MyBase.Columns("F48030_C1_L02")
            Me.columnF48030_C1_L03 = MyBase.Columns("F48030_C1_L03")
            Me.columnF48030_C1_L04 = MyBase.Columns("F48030_C1_L04")
            Me.columnF48030_C1_L05 = MyBase.Columns("F48030_C1_L05")
            Me.columnF48030_C1_L06 = MyBase.Columns("F48030_C1_L06")
            Me.columnF48030_C1_L07 = MyBase.Columns("F48030_C1_L07")
            Me.columnF48030_C1_L08 = MyBase.Columns("F48030_C1_L08")
            Me.columnF48030_C1_Total = MyBase.Columns("F48030_C1_Total")
            Me.columnF48030_C1_L09 = MyBase.Columns("F48030_C1_L09")
            Me.columnF48030_C1_L10 = MyBase.Columns("F48030_C1_L10")
            Me.columnF48030_C2_L01 = MyBase.Columns("F48030_C2_L01")
            Me.columnF48030_C2_L02 = MyBase.Columns("F48030_C2_L02")
            Me.columnF48030_C2_L03 = MyBase.Columns("F48030_C2_L03")
            Me.columnF48030_C2_L04 = MyBase.Columns("F48030_C2_L04")
            Me.columnF48030_C2_L06 = MyBase.Columns("F48030_C2_L06")
            Me.columnF48030_C2_L05 = MyBase.Columns("F48030_C2_L05")
            Me.columnF48030_C2_L07 = MyBase.Columns("F48030_C2_L07")
            Me.columnF48030_C2_L08 = MyBase.Columns("F48030_C2_L08")
            Me.columnF48030_C2_L09 = MyBase.Columns("F48030_C2_L09")
            Me.columnF48030_C2_L10 = MyBase.Columns("F48030_C2_L10")
            Me.columnF48030_C2_Total = MyBase.Columns("F48030_C2_Total")
            Me.columnF48030_C3_L01 = MyBase.Columns("F48030_C3_L01")
            Me.columnF48030_C3_L02 = MyBase.Columns("F48030_C3_L02")
            Me.columnF48030_C3_L03 = MyBase.Columns("F48030_C3_L03")
            Me.columnF48030_C3_L04 = MyBase.Columns("F48030_C3_L04")
            Me.columnF48030_C3_L05 = MyBase.Columns("F48030_C3_L05")
            Me.columnF48030_C3_L06 = MyBase.Columns("F48030_C3_L06")
            Me.columnF48030_C3_L07 = MyBase.Columns("F48030_C3_L07")
            Me.columnF48030_C3_L08 = MyBase.Columns("F48030_C3_L08")
            Me.columnF48030_C3_L09 = MyBase.Columns("F48030_C3_L09")
            Me.columnF48030_C3_L10 = MyBase.Columns("F48030_C3_L10")
            Me.columnF48030_C4_L01 = MyBase.Columns("F48030_C4_L01")
            Me.columnF48030_C4_L02 = MyBase.Columns("F48030_C4_L02")
            Me.columnF48030_C4_L03 = MyBase.Columns("F48030_C4_L03")
            Me.columnF48030_C4_L04 = MyBase.Columns("F48030_C4_L04")
            Me.columnF48030_C4_L05 = MyBase.Columns("F48030_C4_L05")
            Me.columnF48030_C4_L06 = MyBase.Columns("F48030_C4_L06")
            Me.columnF48030_C4_L07 = MyBase.Columns("F48030_C4_L07")
            Me.columnF48030_C4_L09 = MyBase.Columns("F48030_C4_L09")
            Me.columnF48030_C4_L08 = MyBase.Columns("F48030_C4_L08")
            Me.columnF48030_C4_L10 = MyBase.Columns("F48030_C4_L10")
            Me.columnF48030_C5_L01 = MyBase.Columns("F48030_C5_L01")
            Me.columnF48030_C5_L02 = MyBase.Columns("F48030_C5_L02")
            Me.columnF48030_C5_L03 = MyBase.Columns("F48030_C5_L03")
            Me.columnF48030_C5_L04 = MyBase.Columns("F48030_C5_L04")
            Me.columnF48030_C5_L05 = MyBase.Columns("F48030_C5_L05")
            Me.columnF48030_C5_L06 = MyBase.Columns("F48030_C5_L06")
            Me.columnF48030_C5_L07 = MyBase.Columns("F48030_C5_L07")
            Me.columnF48030_C5_L08 = MyBase.Columns("F48030_C5_L08")
            Me.columnF48030_C5_L09 = MyBase.Columns("F48030_C5_L09")
            Me.columnF48030_C5_L10 = MyBase.Columns("F48030_C5_L10")
            Me.columnF48030_C5_Total = MyBase.Columns("F48030_C5_Total")
            Me.columnF48030_C6_L01 = MyBase.Columns("F48030_C6_L01")
            Me.columnF48030_C6_L02 = MyBase.Columns("F48030_C6_L02")
            Me.columnF48030_C6_L03 = MyBase.Columns("F48030_C6_L03")
            Me.columnF48030_C6_L04 = MyBase.Columns("F48030_C6_L04")
            Me.columnF48030_C6_L05 = MyBase.Columns("F48030_C6_L05")
            Me.columnF48030_C6_L06 = MyBase.Columns("F48030_C6_L06")
            Me.columnF48030_C6_L07 = MyBase.Columns("F48030_C6_L07")
            Me.columnF48030_C6_L08 = MyBase.Columns("F48030_C6_L08")
            Me.columnF48030_C6_L09 = MyBase.Columns("F48030_C6_L09")
            Me.columnF48030_C6_L10 = MyBase.Columns("F48030_C6_L10")
            Me.columnF48030_C7_L01 = MyBase.Columns("F48030_C7_L01")
            Me.columnF48030_C7_L02 = MyBase.Columns("F48030_C7_L02")
            Me.columnF48030_C7_L03 = MyBase.Columns("F48030_C7_L03")
            Me.columnF48030_C7_L04 = MyBase.Columns("F48030_C7_L04")
            Me.columnF48030_C7_L05 = MyBase.Columns("F48030_C7_L05")
            Me.columnF48030_C7_L06 = MyBase.Columns("F48030_C7_L06")
            Me.columnF48030_C7_L07 = MyBase.Columns("F48030_C7_L07")
            Me.columnF48030_C7_L08 = MyBase.Columns("F48030_C7_L08")
            Me.columnF48030_C7_L09 = MyBase.Columns("F48030_C7_L09")
            Me.columnF48030_C7_L10 = MyBase.Columns("F48030_C7_L10")
            Me.columnTaxPaid01 = MyBase.Columns("TaxPaid01")
            Me.columnTaxPaid02 = MyBase.Columns("TaxPaid02")
            Me.columnTaxPaid03 = MyBase.Columns("TaxPaid03")
            Me.columnTaxPaid04 = MyBase.Columns("TaxPaid04")
            Me.columnTaxPaid05 = MyBase.Columns("TaxPaid05")
            Me.columnTaxPaid06 = MyBase.Columns("TaxPaid06")
            Me.columnTaxPaid07 = MyBase.Columns("TaxPaid07")
            Me.columnTaxPaid08 = MyBase.Columns("TaxPaid08")
            Me.columnTaxPaid09 = MyBase.Columns("TaxPaid09")
            Me.columnTaxPaid10 = MyBase.Columns("TaxPaid10")
            Me.columnTaxPaid11 = MyBase.Columns("TaxPaid11")
            Me.columnTaxPaid12 = MyBase.Columns("TaxPaid12")
            Me.columnTaxPaidTotal = MyBase.Columns("TaxPaidTotal")
            Me.columnTaxWith01 = MyBase.Columns("TaxWith01")
            Me.columnTaxWith02 = MyBase.Columns("TaxWith02")
            Me.columnTaxWith03 = MyBase.Columns("TaxWith03")
            Me.columnTaxWith04 = MyBase.Columns("TaxWith04")
            Me.columnTaxWith05 = MyBase.Columns("TaxWith05")
            Me.columnTaxWith06 = MyBase.Columns("TaxWith06")
            Me.columnTaxWith07 = MyBase.Columns("TaxWith07")
            Me.columnTaxWith08 = MyBase.Columns("TaxWith08")
            Me.columnTaxWith09 = MyBase.Columns("TaxWith09")
            Me.columnTaxWith10 = MyBase.Columns("TaxWith10")
            Me.columnTaxWith11 = MyBase.Columns("TaxWith11")
            Me.columnTaxWith12 = MyBase.Columns("TaxWith12")
            Me.columnTaxWithTotal = MyBase.Columns("TaxWithTotal")
            Me.columnTaxDep01 = MyBase.Columns("TaxDep01")
            Me.columnTaxDep02 = MyBase.Columns("TaxDep02")
            Me.columnTaxDep03 = MyBase.Columns("TaxDep03")
            Me.columnTaxDep04 = MyBase.Columns("TaxDep04")
            Me.columnTaxDep05 = MyBase.Columns("TaxDep05")
            Me.columnTaxDep06 = MyBase.Columns("TaxDep06")
            Me.columnTaxDep07 = MyBase.Columns("TaxDep07")
            Me.columnTaxDep08 = MyBase.Columns("TaxDep08")
            Me.columnTaxDep09 = MyBase.Columns("TaxDep09")
            Me.columnTaxDep10 = MyBase.Columns("TaxDep10")
            Me.columnTaxDep11 = MyBase.Columns("TaxDep11")
            Me.columnTaxDep12 = MyBase.Columns("TaxDep12")
            Me.columnTaxDepTotal = MyBase.Columns("TaxDepTotal")
            Me.columnDiff01 = MyBase.Columns("Diff01")
            Me.columnDiff02 = MyBase.Columns("Diff02")
            Me.columnDiff03 = MyBase.Columns("Diff03")
            Me.columnDiff04 = MyBase.Columns("Diff04")
            Me.columnDiff05 = MyBase.Columns("Diff05")
            Me.columnDiff06 = MyBase.Columns("Diff06")
            Me.columnDiff07 = MyBase.Columns("Diff07")
            Me.columnDiff08 = MyBase.Columns("Diff08")
            Me.columnDiff09 = MyBase.Columns("Diff09")
            Me.columnDiff10 = MyBase.Columns("Diff10")
            Me.columnDiff11 = MyBase.Columns("Diff11")
            Me.columnDiff12 = MyBase.Columns("Diff12")
            Me.columnDiffTotal = MyBase.Columns("DiffTotal")
            Me.columnAmountToPaid = MyBase.Columns("AmountToPaid")
            Me.columnCreditForward = MyBase.Columns("CreditForward")
            Me.columnAmended = MyBase.Columns("Amended")
            Me.columnF48030TypeOfIndustry = MyBase.Columns("F48030TypeOfIndustry")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
            Me.columnF48030_C1_L11 = MyBase.Columns("F48030_C1_L11")
            Me.columnF48030_C2_L11 = MyBase.Columns("F48030_C2_L11")
            Me.columnF48030_C3_L11 = MyBase.Columns("F48030_C3_L11")
            Me.columnF48030_C4_L11 = MyBase.Columns("F48030_C4_L11")
            Me.columnF48030_C5_L11 = MyBase.Columns("F48030_C5_L11")
            Me.columnF48030_C6_L11 = MyBase.Columns("F48030_C6_L11")
            Me.columnF48030_C7_L11 = MyBase.Columns("F48030_C7_L11")
        End Sub
        
    End Class
    
End Class
