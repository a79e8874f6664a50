Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRptF4806B1DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRptF4806B1Row)
        
        Private columnF4806B1_C1_L10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806B1_C1_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblRptF4806B1Row
            Get
                Return CType(Me.Rows(index),tblRptF4806B1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblRptF4806B1RowChanging As tblRptF4806B1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblRptF4806B1RowChanged As tblRptF4806B1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblRptF4806B1RowDeleting As tblRptF4806B1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblRptF4806B1RowDeleted As tblRptF4806B1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblRptF4806B1Row(ByVal row As tblRptF4806B1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblRptF4806B1Row( _
                    ByVal CompanyName As String,  _
                    ByVal CompanyIDNumber As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal ContactEmail As String,  _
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
                    ByVal CreatedBy As Integer,  _
                    ByVal CreatedDateTime As Date,  _
                    ByVal CompanyPIN As String,  _
                    ByVal CompanyMuninID As Integer,  _
                    ByVal CompanyIndustrialCode As String,  _
                    ByVal F4806B1_C1_L01 As Decimal,  _
                    ByVal F4806B1_C1_L02 As Decimal,  _
                    ByVal F4806B1_C1_L03 As Decimal,  _
                    ByVal F4806B1_C1_L04 As Decimal,  _
                    ByVal F4806B1_C1_L05 As Decimal,  _
                    ByVal F4806B1_C1_L06 As Decimal,  _
                    ByVal F4806B1_C1_L07 As Decimal,  _
                    ByVal F4806B1_C1_L08 As Decimal,  _
                    ByVal F4806B1_C1_L09 As Decimal,  _
                    ByVal F4806B1_C2_L01 As Decimal,  _
                    ByVal F4806B1_C2_L02 As Decimal,  _
                    ByVal F4806B1_C2_L03 As Decimal,  _
                    ByVal F4806B1_C2_L04 As Decimal,  _
                    ByVal F4806B1_C2_L05 As Decimal,  _
                    ByVal F4806B1_C2_L06 As Decimal,  _
                    ByVal F4806B1_C2_L07 As Decimal,  _
                    ByVal F4806B1_C2_L08 As Decimal,  _
                    ByVal F4806B1_C2_L09 As Decimal,  _
                    ByVal F4806B1_C3_L01 As Decimal,  _
                    ByVal F4806B1_C3_L02 As Decimal,  _
                    ByVal F4806B1_C3_L03 As Decimal,  _
                    ByVal F4806B1_C3_L04 As Decimal,  _
                    ByVal F4806B1_C3_L05 As Decimal,  _
                    ByVal F4806B1_C3_L06 As Decimal,  _
                    ByVal F4806B1_C3_L07 As Decimal,  _
                    ByVal F4806B1_C3_L08 As Decimal,  _
                    ByVal F4806B1_C3_L09 As Decimal,  _
                    ByVal F4806B1_C4_L01 As Decimal,  _
                    ByVal F4806B1_C4_L02 As Decimal,  _
                    ByVal F4806B1_C4_L03 As Decimal,  _
                    ByVal F4806B1_C4_L04 As Decimal,  _
                    ByVal F4806B1_C4_L05 As Decimal,  _
                    ByVal F4806B1_C4_L06 As Decimal,  _
                    ByVal F4806B1_C4_L07 As Decimal,  _
                    ByVal F4806B1_C4_L08 As Decimal,  _
                    ByVal F4806B1_C4_L09 As Decimal,  _
                    ByVal F4806B1_C5_L01 As Decimal,  _
                    ByVal F4806B1_C5_L02 As Decimal,  _
                    ByVal F4806B1_C5_L03 As Decimal,  _
                    ByVal F4806B1_C5_L04 As Decimal,  _
                    ByVal F4806B1_C5_L05 As Decimal,  _
                    ByVal F4806B1_C5_L06 As Decimal,  _
                    ByVal F4806B1_C5_L07 As Decimal,  _
                    ByVal F4806B1_C5_L08 As Decimal,  _
                    ByVal F4806B1_C5_L09 As Decimal,  _
                    ByVal F4806B1_C6_L01 As Decimal,  _
                    ByVal F4806B1_C6_L02 As Decimal,  _
                    ByVal F4806B1_C6_L03 As Decimal,  _
                    ByVal F4806B1_C6_L04 As Decimal,  _
                    ByVal F4806B1_C6_L05 As Decimal,  _
                    ByVal F4806B1_C6_L06 As Decimal,  _
                    ByVal F4806B1_C6_L07 As Decimal,  _
                    ByVal F4806B1_C6_L08 As Decimal,  _
                    ByVal F4806B1_C6_L09 As Decimal,  _
                    ByVal F4806B1_C7_L01 As Decimal,  _
                    ByVal F4806B1_C7_L02 As Decimal,  _
                    ByVal F4806B1_C7_L03 As Decimal,  _
                    ByVal F4806B1_C7_L04 As Decimal,  _
                    ByVal F4806B1_C7_L05 As Decimal,  _
                    ByVal F4806B1_C7_L06 As Decimal,  _
                    ByVal F4806B1_C7_L07 As Decimal,  _
                    ByVal F4806B1_C7_L08 As Decimal,  _
                    ByVal F4806B1_C7_L09 As Decimal,  _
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
                    ByVal F4806B1Title As String,  _
                    ByVal F4806B1Date As String,  _
                    ByVal F4806B1TypeOfIndustry As String,  _
                    ByVal ChangeOfAddress As Integer,  _
                    ByVal OrigAmend As Boolean,  _
                    ByVal EntityID As Integer,  _
                    ByVal AmendedDate As String,  _
                    ByVal PostalAddress As String,  _
                    ByVal PostalAddress1 As String,  _
                    ByVal F4806B1_C1_Total As Decimal,  _
                    ByVal F4806B1_C2_Total As Decimal,  _
                    ByVal F4806B1_C5_Total As Decimal,  _
                    ByVal PostalAddress2 As String,  _
                    ByVal F4806B1_C2_L10 As Decimal,  _
                    ByVal F4806B1_C3_L10 As Decimal,  _
                    ByVal F4806B1_C4_L10 As Decimal,  _
                    ByVal F4806B1_C5_L10 As Decimal,  _
                    ByVal F4806B1_C6_L10 As Decimal,  _
                    ByVal F4806B1_C7_L10 As Decimal,  _
                    ByVal F4806B1_C1_L10 As Decimal) As tblRptF4806B1Row
            Dim rowtblRptF4806B1Row As tblRptF4806B1Row = CType(Me.NewRow,tblRptF4806B1Row)
            Dim columnValuesArray() As Object = New Object() {CompanyName, CompanyIDNumber, ContactPerson, ContactPhone, ContactEmail, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhysicalAddress1, CompanyPhysicalAddress2, CompanyPhysicalCity, CompanyPhysicalState, CompanyPhysicalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, CompanyBankAcct, CreatedBy, CreatedDateTime, CompanyPIN, CompanyMuninID, CompanyIndustrialCode, Nothing, F4806B1_C1_L01, F4806B1_C1_L02, F4806B1_C1_L03, F4806B1_C1_L04, F4806B1_C1_L05, F4806B1_C1_L06, F4806B1_C1_L07, F4806B1_C1_L08, F4806B1_C1_L09, F4806B1_C2_L01, F4806B1_C2_L02, F4806B1_C2_L03, F4806B1_C2_L04, F4806B1_C2_L05, F4806B1_C2_L06, F4806B1_C2_L07, F4806B1_C2_L08, F4806B1_C2_L09, F4806B1_C3_L01, F4806B1_C3_L02, F4806B1_C3_L03, F4806B1_C3_L04, F4806B1_C3_L05, F4806B1_C3_L06, F4806B1_C3_L07, F4806B1_C3_L08, F4806B1_C3_L09, F4806B1_C4_L01, F4806B1_C4_L02, F4806B1_C4_L03, F4806B1_C4_L04, F4806B1_C4_L05, F4806B1_C4_L06, F4806B1_C4_L07, F4806B1_C4_L08, F4806B1_C4_L09, F4806B1_C5_L01, F4806B1_C5_L02, F4806B1_C5_L03, F4806B1_C5_L04, F4806B1_C5_L05, F4806B1_C5_L06, F4806B1_C5_L07, F4806B1_C5_L08, F4806B1_C5_L09, F4806B1_C6_L01, F4806B1_C6_L02, F4806B1_C6_L03, F4806B1_C6_L04, F4806B1_C6_L05, F4806B1_C6_L06, F4806B1_C6_L07, F4806B1_C6_L08, F4806B1_C6_L09, F4806B1_C7_L01, F4806B1_C7_L02, F4806B1_C7_L03, F4806B1_C7_L04, F4806B1_C7_L05, F4806B1_C7_L06, F4806B1_C7_L07, F4806B1_C7_L08, F4806B1_C7_L09, TaxPaid01, TaxPaid02, TaxPaid03, TaxPaid04, TaxPaid05, TaxPaid06, TaxPaid07, TaxPaid08, TaxPaid09, TaxPaid10, TaxPaid11, TaxPaid12, TaxPaidTotal, TaxWith01, TaxWith02, TaxWith03, TaxWith04, TaxWith05, TaxWith06, TaxWith07, TaxWith08, TaxWith09, TaxWith10, TaxWith11, TaxWith12, TaxWithTotal, TaxDep01, TaxDep02, TaxDep03, TaxDep04, TaxDep05, TaxDep06, TaxDep07, TaxDep08, TaxDep09, TaxDep10, TaxDep11, TaxDep12, TaxDepTotal, Diff01, Diff02, Diff03, Diff04, Diff05, Diff06, Diff07, Diff08, Diff09, Diff10, Diff11, Diff12, DiffTotal, AmountToPaid, CreditForward, F4806B1Title, F4806B1Date, F4806B1TypeOfIndustry, ChangeOfAddress, OrigAmend, EntityID, AmendedDate, PostalAddress, PostalAddress1, F4806B1_C1_Total, F4806B1_C2_Total, F4806B1_C5_Total, PostalAddress2, F4806B1_C2_L10, F4806B1_C3_L10, F4806B1_C4_L10, F4806B1_C5_L10, F4806B1_C6_L10, F4806B1_C7_L10, F4806B1_C1_L10}
            rowtblRptF4806B1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblRptF4806B1Row)
            Return rowtblRptF4806B1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblRptF4806B1Row( _
                    ByVal CompanyName As String,  _
                    ByVal CompanyIDNumber As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal ContactEmail As String,  _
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
                    ByVal CreatedBy As Integer,  _
                    ByVal CreatedDateTime As Date,  _
                    ByVal CompanyPIN As String,  _
                    ByVal CompanyMuninID As Integer,  _
                    ByVal CompanyIndustrialCode As String,  _
                    ByVal F4806B1_C1_L01 As Decimal,  _
                    ByVal F4806B1_C1_L02 As Decimal,  _
                    ByVal F4806B1_C1_L03 As Decimal,  _
                    ByVal F4806B1_C1_L04 As Decimal,  _
                    ByVal F4806B1_C1_L05 As Decimal,  _
                    ByVal F4806B1_C1_L06 As Decimal,  _
                    ByVal F4806B1_C1_L07 As Decimal,  _
                    ByVal F4806B1_C1_L08 As Decimal,  _
                    ByVal F4806B1_C1_L09 As Decimal,  _
                    ByVal F4806B1_C2_L01 As Decimal,  _
                    ByVal F4806B1_C2_L02 As Decimal,  _
                    ByVal F4806B1_C2_L03 As Decimal,  _
                    ByVal F4806B1_C2_L04 As Decimal,  _
                    ByVal F4806B1_C2_L05 As Decimal,  _
                    ByVal F4806B1_C2_L06 As Decimal,  _
                    ByVal F4806B1_C2_L07 As Decimal,  _
                    ByVal F4806B1_C2_L08 As Decimal,  _
                    ByVal F4806B1_C2_L09 As Decimal,  _
                    ByVal F4806B1_C3_L01 As Decimal,  _
                    ByVal F4806B1_C3_L02 As Decimal,  _
                    ByVal F4806B1_C3_L03 As Decimal,  _
                    ByVal F4806B1_C3_L04 As Decimal,  _
                    ByVal F4806B1_C3_L05 As Decimal,  _
                    ByVal F4806B1_C3_L06 As Decimal,  _
                    ByVal F4806B1_C3_L07 As Decimal,  _
                    ByVal F4806B1_C3_L08 As Decimal,  _
                    ByVal F4806B1_C3_L09 As Decimal,  _
                    ByVal F4806B1_C4_L01 As Decimal,  _
                    ByVal F4806B1_C4_L02 As Decimal,  _
                    ByVal F4806B1_C4_L03 As Decimal,  _
                    ByVal F4806B1_C4_L04 As Decimal,  _
                    ByVal F4806B1_C4_L05 As Decimal,  _
                    ByVal F4806B1_C4_L06 As Decimal,  _
                    ByVal F4806B1_C4_L07 As Decimal,  _
                    ByVal F4806B1_C4_L08 As Decimal,  _
                    ByVal F4806B1_C4_L09 As Decimal,  _
                    ByVal F4806B1_C5_L01 As Decimal,  _
                    ByVal F4806B1_C5_L02 As Decimal,  _
                    ByVal F4806B1_C5_L03 As Decimal,  _
                    ByVal F4806B1_C5_L04 As Decimal,  _
                    ByVal F4806B1_C5_L05 As Decimal,  _
                    ByVal F4806B1_C5_L06 As Decimal,  _
                    ByVal F4806B1_C5_L07 As Decimal,  _
                    ByVal F4806B1_C5_L08 As Decimal,  _
                    ByVal F4806B1_C5_L09 As Decimal,  _
                    ByVal F4806B1_C6_L01 As Decimal,  _
                    ByVal F4806B1_C6_L02 As Decimal,  _
                    ByVal F4806B1_C6_L03 As Decimal,  _
                    ByVal F4806B1_C6_L04 As Decimal,  _
                    ByVal F4806B1_C6_L05 As Decimal,  _
                    ByVal F4806B1_C6_L06 As Decimal,  _
                    ByVal F4806B1_C6_L07 As Decimal,  _
                    ByVal F4806B1_C6_L08 As Decimal,  _
                    ByVal F4806B1_C6_L09 As Decimal,  _
                    ByVal F4806B1_C7_L01 As Decimal,  _
                    ByVal F4806B1_C7_L02 As Decimal,  _
                    ByVal F4806B1_C7_L03 As Decimal,  _
                    ByVal F4806B1_C7_L04 As Decimal,  _
                    ByVal F4806B1_C7_L05 As Decimal,  _
                    ByVal F4806B1_C7_L06 As Decimal,  _
                    ByVal F4806B1_C7_L07 As Decimal,  _
                    ByVal F4806B1_C7_L08 As Decimal,  _
                    ByVal F4806B1_C7_L09 As Decimal,  _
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
                    ByVal F4806B1Title As String,  _
                    ByVal F4806B1Date As String,  _
                    ByVal F4806B1TypeOfIndustry As String,  _
                    ByVal ChangeOfAddress As Integer,  _
                    ByVal OrigAmend As Boolean,  _
                    ByVal EntityID As Integer,  _
                    ByVal AmendedDate As String,  _
                    ByVal PostalAddress As String,  _
                    ByVal PostalAddress1 As String,  _
                    ByVal PostalAddress2 As String,  _
                    ByVal F4806B1_C2_L10 As Decimal,  _
                    ByVal F4806B1_C3_L10 As Decimal,  _
                    ByVal F4806B1_C4_L10 As Decimal,  _
                    ByVal F4806B1_C5_L10 As Decimal,  _
                    ByVal F4806B1_C6_L10 As Decimal,  _
                    ByVal F4806B1_C7_L10 As Decimal,  _
                    ByVal F4806B1_C1_L10 As Decimal) As tblRptF4806B1Row
            Dim rowtblRptF4806B1Row As tblRptF4806B1Row = CType(Me.NewRow,tblRptF4806B1Row)
            Dim columnValuesArray() As Object = New Object() {CompanyName, CompanyIDNumber, ContactPerson, ContactPhone, ContactEmail, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhysicalAddress1, CompanyPhysicalAddress2, CompanyPhysicalCity, CompanyPhysicalState, CompanyPhysicalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, CompanyBankAcct, CreatedBy, CreatedDateTime, CompanyPIN, CompanyMuninID, CompanyIndustrialCode, Nothing, F4806B1_C1_L01, F4806B1_C1_L02, F4806B1_C1_L03, F4806B1_C1_L04, F4806B1_C1_L05, F4806B1_C1_L06, F4806B1_C1_L07, F4806B1_C1_L08, F4806B1_C1_L09, F4806B1_C2_L01, F4806B1_C2_L02, F4806B1_C2_L03, F4806B1_C2_L04, F4806B1_C2_L05, F4806B1_C2_L06, F4806B1_C2_L07, F4806B1_C2_L08, F4806B1_C2_L09, F4806B1_C3_L01, F4806B1_C3_L02, F4806B1_C3_L03, F4806B1_C3_L04, F4806B1_C3_L05, F4806B1_C3_L06, F4806B1_C3_L07, F4806B1_C3_L08, F4806B1_C3_L09, F4806B1_C4_L01, F4806B1_C4_L02, F4806B1_C4_L03, F4806B1_C4_L04, F4806B1_C4_L05, F4806B1_C4_L06, F4806B1_C4_L07, F4806B1_C4_L08, F4806B1_C4_L09, F4806B1_C5_L01, F4806B1_C5_L02, F4806B1_C5_L03, F4806B1_C5_L04, F4806B1_C5_L05, F4806B1_C5_L06, F4806B1_C5_L07, F4806B1_C5_L08, F4806B1_C5_L09, F4806B1_C6_L01, F4806B1_C6_L02, F4806B1_C6_L03, F4806B1_C6_L04, F4806B1_C6_L05, F4806B1_C6_L06, F4806B1_C6_L07, F4806B1_C6_L08, F4806B1_C6_L09, F4806B1_C7_L01, F4806B1_C7_L02, F4806B1_C7_L03, F4806B1_C7_L04, F4806B1_C7_L05, F4806B1_C7_L06, F4806B1_C7_L07, F4806B1_C7_L08, F4806B1_C7_L09, TaxPaid01, TaxPaid02, TaxPaid03, TaxPaid04, TaxPaid05, TaxPaid06, TaxPaid07, TaxPaid08, TaxPaid09, TaxPaid10, TaxPaid11, TaxPaid12, TaxPaidTotal, TaxWith01, TaxWith02, TaxWith03, TaxWith04, TaxWith05, TaxWith06, TaxWith07, TaxWith08, TaxWith09, TaxWith10, TaxWith11, TaxWith12, TaxWithTotal, TaxDep01, TaxDep02, TaxDep03, TaxDep04, TaxDep05, TaxDep06, TaxDep07, TaxDep08, TaxDep09, TaxDep10, TaxDep11, TaxDep12, TaxDepTotal, Diff01, Diff02, Diff03, Diff04, Diff05, Diff06, Diff07, Diff08, Diff09, Diff10, Diff11, Diff12, DiffTotal, AmountToPaid, CreditForward, F4806B1Title, F4806B1Date, F4806B1TypeOfIndustry, ChangeOfAddress, OrigAmend, EntityID, AmendedDate, PostalAddress, PostalAddress1, Nothing, Nothing, Nothing, PostalAddress2, F4806B1_C2_L10, F4806B1_C3_L10, F4806B1_C4_L10, F4806B1_C5_L10, F4806B1_C6_L10, F4806B1_C7_L10, F4806B1_C1_L10}
            rowtblRptF4806B1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblRptF4806B1Row)
            Return rowtblRptF4806B1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblRptF4806B1DataTable = CType(MyBase.Clone,tblRptF4806B1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblRptF4806B1DataTable()
        End Function
        
    End Class
    
End Class
