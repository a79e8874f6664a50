Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRptF4806B1DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRptF4806B1Row)
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        
        Private columnContactPerson As Global.System.Data.DataColumn
        
        Private columnContactPhone As Global.System.Data.DataColumn
        
        Private columnContactEmail As Global.System.Data.DataColumn
        
        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn
        
        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn
        
        Private columnCompanyPostalCity As Global.System.Data.DataColumn
        
        Private columnCompanyPostalState As Global.System.Data.DataColumn
        
        Private columnCompanyPostalZip As Global.System.Data.DataColumn
        
        Private columnCompanyPhysicalAddress1 As Global.System.Data.DataColumn
        
        Private columnCompanyPhysicalAddress2 As Global.System.Data.DataColumn
        
        Private columnCompanyPhysicalCity As Global.System.Data.DataColumn
        
        Private columnCompanyPhysicalState As Global.System.Data.DataColumn
        
        Private columnCompanyPhysicalZip As Global.System.Data.DataColumn
        
        Private columnCompanyPhone As Global.System.Data.DataColumn
        
        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn
        
        Private columnCompanyTaxYear As Global.System.Data.DataColumn
        
        Private columnCompanyBankAcct As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedDateTime As Global.System.Data.DataColumn
        
        Private columnCompanyPIN As Global.System.Data.DataColumn
        
        Private columnCompanyMuninID As Global.System.Data.DataColumn
        
        Private columnCompanyIndustrialCode As Global.System.Data.DataColumn
        
        Private columnF4806B1ID As Global.System.Data.DataColumn
        
        Private columnF4806B1_C1_L01 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C1_L02 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C1_L03 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C1_L04 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C1_L05 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C1_L06 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C1_L07 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C1_L08 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C1_L09 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_L01 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_L02 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_L03 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_L04 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_L05 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_L06 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_L07 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_L08 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_L09 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C3_L01 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C3_L02 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C3_L03 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C3_L04 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C3_L05 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C3_L06 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C3_L07 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C3_L08 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C3_L09 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C4_L01 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C4_L02 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C4_L03 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C4_L04 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C4_L05 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C4_L06 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C4_L07 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C4_L08 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C4_L09 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_L01 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_L02 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_L03 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_L04 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_L05 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_L06 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_L07 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_L08 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_L09 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C6_L01 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C6_L02 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C6_L03 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C6_L04 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C6_L05 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C6_L06 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C6_L07 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C6_L08 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C6_L09 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C7_L01 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C7_L02 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C7_L03 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C7_L04 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C7_L05 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C7_L06 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C7_L07 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C7_L08 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C7_L09 As Global.System.Data.DataColumn
        
        Private columnTaxPaid01 As Global.System.Data.DataColumn
        
        Private columnTaxPaid02 As Global.System.Data.DataColumn
        
        Private columnTaxPaid03 As Global.System.Data.DataColumn
        
        Private columnTaxPaid04 As Global.System.Data.DataColumn
        
        Private columnTaxPaid05 As Global.System.Data.DataColumn
        
        Private columnTaxPaid06 As Global.System.Data.DataColumn
        
        Private columnTaxPaid07 As Global.System.Data.DataColumn
        
        Private columnTaxPaid08 As Global.System.Data.DataColumn
        
        Private columnTaxPaid09 As Global.System.Data.DataColumn
        
        Private columnTaxPaid10 As Global.System.Data.DataColumn
        
        Private columnTaxPaid11 As Global.System.Data.DataColumn
        
        Private columnTaxPaid12 As Global.System.Data.DataColumn
        
        Private columnTaxPaidTotal As Global.System.Data.DataColumn
        
        Private columnTaxWith01 As Global.System.Data.DataColumn
        
        Private columnTaxWith02 As Global.System.Data.DataColumn
        
        Private columnTaxWith03 As Global.System.Data.DataColumn
        
        Private columnTaxWith04 As Global.System.Data.DataColumn
        
        Private columnTaxWith05 As Global.System.Data.DataColumn
        
        Private columnTaxWith06 As Global.System.Data.DataColumn
        
        Private columnTaxWith07 As Global.System.Data.DataColumn
        
        Private columnTaxWith08 As Global.System.Data.DataColumn
        
        Private columnTaxWith09 As Global.System.Data.DataColumn
        
        Private columnTaxWith10 As Global.System.Data.DataColumn
        
        Private columnTaxWith11 As Global.System.Data.DataColumn
        
        Private columnTaxWith12 As Global.System.Data.DataColumn
        
        Private columnTaxWithTotal As Global.System.Data.DataColumn
        
        Private columnTaxDep01 As Global.System.Data.DataColumn
        
        Private columnTaxDep02 As Global.System.Data.DataColumn
        
        Private columnTaxDep03 As Global.System.Data.DataColumn
        
        Private columnTaxDep04 As Global.System.Data.DataColumn
        
        Private columnTaxDep05 As Global.System.Data.DataColumn
        
        Private columnTaxDep06 As Global.System.Data.DataColumn
        
        Private columnTaxDep07 As Global.System.Data.DataColumn
        
        Private columnTaxDep08 As Global.System.Data.DataColumn
        
        Private columnTaxDep09 As Global.System.Data.DataColumn
        
        Private columnTaxDep10 As Global.System.Data.DataColumn
        
        Private columnTaxDep11 As Global.System.Data.DataColumn
        
        Private columnTaxDep12 As Global.System.Data.DataColumn
        
        Private columnTaxDepTotal As Global.System.Data.DataColumn
        
        Private columnDiff01 As Global.System.Data.DataColumn
        
        Private columnDiff02 As Global.System.Data.DataColumn
        
        Private columnDiff03 As Global.System.Data.DataColumn
        
        Private columnDiff04 As Global.System.Data.DataColumn
        
        Private columnDiff05 As Global.System.Data.DataColumn
        
        Private columnDiff06 As Global.System.Data.DataColumn
        
        Private columnDiff07 As Global.System.Data.DataColumn
        
        Private columnDiff08 As Global.System.Data.DataColumn
        
        Private columnDiff09 As Global.System.Data.DataColumn
        
        Private columnDiff10 As Global.System.Data.DataColumn
        
        Private columnDiff11 As Global.System.Data.DataColumn
        
        Private columnDiff12 As Global.System.Data.DataColumn
        
        Private columnDiffTotal As Global.System.Data.DataColumn
        
        Private columnAmountToPaid As Global.System.Data.DataColumn
        
        Private columnCreditForward As Global.System.Data.DataColumn
        
        Private columnF4806B1Title As Global.System.Data.DataColumn
        
        Private columnF4806B1Date As Global.System.Data.DataColumn
        
        Private columnF4806B1TypeOfIndustry As Global.System.Data.DataColumn
        
        Private columnChangeOfAddress As Global.System.Data.DataColumn
        
        Private columnOrigAmend As Global.System.Data.DataColumn
        
        Private columnEntityID As Global.System.Data.DataColumn
        
        Private columnAmendedDate As Global.System.Data.DataColumn
        
        Private columnPostalAddress As Global.System.Data.DataColumn
        
        Private columnPostalAddress1 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C1_Total As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_Total As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_Total As Global.System.Data.DataColumn
        
        Private columnPostalAddress2 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C2_L10 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C3_L10 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C4_L10 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C5_L10 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C6_L10 As Global.System.Data.DataColumn
        
        Private columnF4806B1_C7_L10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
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
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedDateTime = MyBase.Columns("CreatedDateTime")
            Me.columnCompanyPIN = MyBase.Columns("CompanyPIN")
            Me.columnCompanyMuninID = MyBase.Columns("CompanyMuninID")
            Me.columnCompanyIndustrialCode = MyBase.Columns("CompanyIndustrialCode")
            Me.columnF4806B1ID = MyBase.Columns("F4806B1ID")
            Me.columnF4806B1_C1_L01 = MyBase.Columns("F4806B1_C1_L01")
            Me.columnF4806B1_C1_L02 = MyBase.Columns("F4806B1_C1_L02")
            Me.columnF4806B1_C1_L03 = MyBase.Columns("F4806B1_C1_L03")
            Me.columnF4806B1_C1_L04 = MyBase.Columns("F4806B1_C1_L04")
            Me.columnF4806B1_C1_L05 = MyBase.Columns("F4806B1_C1_L05")
            Me.columnF4806B1_C1_L06 = MyBase.Columns("F4806B1_C1_L06")
            Me.columnF4806B1_C1_L07 = MyBase.Columns("F4806B1_C1_L07")
            Me.columnF4806B1_C1_L08 = MyBase.Columns("F4806B1_C1_L08")
            Me.columnF4806B1_C1_L09 = MyBase.Columns("F4806B1_C1_L09")
            Me.columnF4806B1_C2_L01 = MyBase.Columns("F4806B1_C2_L01")
            Me.columnF4806B1_C2_L02 = MyBase.Columns("F4806B1_C2_L02")
            Me.columnF4806B1_C2_L03 = MyBase.Columns("F4806B1_C2_L03")
            Me.columnF4806B1_C2_L04 = MyBase.Columns("F4806B1_C2_L04")
            Me.columnF4806B1_C2_L05 = MyBase.Columns("F4806B1_C2_L05")
            Me.columnF4806B1_C2_L06 = MyBase.Columns("F4806B1_C2_L06")
            Me.columnF4806B1_C2_L07 = MyBase.Columns("F4806B1_C2_L07")
            Me.columnF4806B1_C2_L08 = MyBase.Columns("F4806B1_C2_L08")
            Me.columnF4806B1_C2_L09 = MyBase.Columns("F4806B1_C2_L09")
            Me.columnF4806B1_C3_L01 = MyBase.Columns("F4806B1_C3_L01")
            Me.columnF4806B1_C3_L02 = MyBase.Columns("F4806B1_C3_L02")
            Me.columnF4806B1_C3_L03 = MyBase.Columns("F4806B1_C3_L03")
            Me.columnF4806B1_C3_L04 = MyBase.Columns("F4806B1_C3_L04")
            Me.columnF4806B1_C3_L05 = MyBase.Columns("F4806B1_C3_L05")
            Me.columnF4806B1_C3_L06 = MyBase.Columns("F4806B1_C3_L06")
            Me.columnF4806B1_C3_L07 = MyBase.Columns("F4806B1_C3_L07")
            Me.columnF4806B1_C3_L08 = MyBase.Columns("F4806B1_C3_L08")
            Me.columnF4806B1_C3_L09 = MyBase.Columns("F4806B1_C3_L09")
            Me.columnF4806B1_C4_L01 = MyBase.Columns("F4806B1_C4_L01")
            Me.columnF4806B1_C4_L02 = MyBase.Columns("F4806B1_C4_L02")
            Me.columnF4806B1_C4_L03 = MyBase.Columns("F4806B1_C4_L03")
            Me.columnF4806B1_C4_L04 = MyBase.Columns("F4806B1_C4_L04")
            Me.columnF4806B1_C4_L05 = MyBase.Columns("F4806B1_C4_L05")
            Me.columnF4806B1_C4_L06 = MyBase.Columns("F4806B1_C4_L06")
            Me.columnF4806B1_C4_L07 = MyBase.Columns("F4806B1_C4_L07")
            Me.columnF4806B1_C4_L08 = MyBase.Columns("F4806B1_C4_L08")
            Me.columnF4806B1_C4_L09 = MyBase.Columns("F4806B1_C4_L09")
            Me.columnF4806B1_C5_L01 = MyBase.Columns("F4806B1_C5_L01")
            Me.columnF4806B1_C5_L02 = MyBase.Columns("F4806B1_C5_L02")
            Me.columnF4806B1_C5_L03 = MyBase.Columns("F4806B1_C5_L03")
            Me.columnF4806B1_C5_L04 = MyBase.Columns("F4806B1_C5_L04")
            Me.columnF4806B1_C5_L05 = MyBase.Columns("F4806B1_C5_L05")
            Me.columnF4806B1_C5_L06 = MyBase.Columns("F4806B1_C5_L06")
            Me.columnF4806B1_C5_L07 = MyBase.Columns("F4806B1_C5_L07")
            Me.columnF4806B1_C5_L08 = MyBase.Columns("F4806B1_C5_L08")
            Me.columnF4806B1_C5_L09 = MyBase.Columns("F4806B1_C5_L09")
            Me.columnF4806B1_C6_L01 = MyBase.Columns("F4806B1_C6_L01")
            Me.columnF4806B1_C6_L02 = MyBase.Columns("F4806B1_C6_L02")
            Me.columnF4806B1_C6_L03 = MyBase.Columns("F4806B1_C6_L03")
            Me.columnF4806B1_C6_L04 = MyBase.Columns("F4806B1_C6_L04")
            Me.columnF4806B1_C6_L05 = MyBase.Columns("F4806B1_C6_L05")
            Me.columnF4806B1_C6_L06 = MyBase.Columns("F4806B1_C6_L06")
            Me.columnF4806B1_C6_L07 = MyBase.Columns("F4806B1_C6_L07")
            Me.columnF4806B1_C6_L08 = MyBase.Columns("F4806B1_C6_L08")
            Me.columnF4806B1_C6_L09 = MyBase.Columns("F4806B1_C6_L09")
            Me.columnF4806B1_C7_L01 = MyBase.Columns("F4806B1_C7_L01")
            Me.columnF4806B1_C7_L02 = MyBase.Columns("F4806B1_C7_L02")
            Me.columnF4806B1_C7_L03 = MyBase.Columns("F4806B1_C7_L03")
            Me.columnF4806B1_C7_L04 = MyBase.Columns("F4806B1_C7_L04")
            Me.columnF4806B1_C7_L05 = MyBase.Columns("F4806B1_C7_L05")
            Me.columnF4806B1_C7_L06 = MyBase.Columns("F4806B1_C7_L06")
            Me.columnF4806B1_C7_L07 = MyBase.Columns("F4806B1_C7_L07")
            Me.columnF4806B1_C7_L08 = MyBase.Columns("F4806B1_C7_L08")
            Me.columnF4806B1_C7_L09 = MyBase.Columns("F4806B1_C7_L09")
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
            Me.columnF4806B1Title = MyBase.Columns("F4806B1Title")
            Me.columnF4806B1Date = MyBase.Columns("F4806B1Date")
            Me.columnF4806B1TypeOfIndustry = MyBase.Columns("F4806B1TypeOfIndustry")
            Me.columnChangeOfAddress = MyBase.Columns("ChangeOfAddress")
            Me.columnOrigAmend = MyBase.Columns("OrigAmend")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
            Me.columnPostalAddress = MyBase.Columns("PostalAddress")
            Me.columnPostalAddress1 = MyBase.Columns("PostalAddress1")
            Me.columnF4806B1_C1_Total = MyBase.Columns("F4806B1_C1_Total")
            Me.columnF4806B1_C2_Total = MyBase.Columns("F4806B1_C2_Total")
            Me.columnF4806B1_C5_Total = MyBase.Columns("F4806B1_C5_Total")
            Me.columnPostalAddress2 = MyBase.Columns("PostalAddress2")
            Me.columnF4806B1_C2_L10 = MyBase.Columns("F4806B1_C2_L10")
            Me.columnF4806B1_C3_L10 = MyBase.Columns("F4806B1_C3_L10")
            Me.columnF4806B1_C4_L10 = MyBase.Columns("F4806B1_C4_L10")
            Me.columnF4806B1_C5_L10 = MyBase.Columns("F4806B1_C5_L10")
            Me.columnF4806B1_C6_L10 = MyBase.Columns("F4806B1_C6_L10")
            Me.columnF4806B1_C7_L10 = MyBase.Columns("F4806B1_C7_L10")
            Me.columnF4806B1_C1_L10 = MyBase.Columns("F4806B1_C1_L10")
        End Sub
        
    End Class
    
End Class
