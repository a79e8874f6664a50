Option Strict Off
Option Explicit On

' The members of dsClientData's tables and rows: constructors, column
' properties, the row accessors and null tests, tblBasicInfo's events and the report table's
' expression columns (the totals of columns 1, 2 and 5).
Partial Public Class dsClientData

    Private Sub InitExpressions()
        Me.tblRptF4806B1.InitExpressions()
    End Sub

    Partial Public Class tblF4806B1DataTable
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4806B1"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property F4806B1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1ID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L09
            End Get
        End Property
        Public ReadOnly Property TaxPaid01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid01
            End Get
        End Property
        Public ReadOnly Property TaxPaid02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid02
            End Get
        End Property
        Public ReadOnly Property TaxPaid03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid03
            End Get
        End Property
        Public ReadOnly Property TaxPaid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid04
            End Get
        End Property
        Public ReadOnly Property TaxPaid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid05
            End Get
        End Property
        Public ReadOnly Property TaxPaid06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid06
            End Get
        End Property
        Public ReadOnly Property TaxPaid07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid07
            End Get
        End Property
        Public ReadOnly Property TaxPaid08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid08
            End Get
        End Property
        Public ReadOnly Property TaxPaid09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid09
            End Get
        End Property
        Public ReadOnly Property TaxPaid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid10
            End Get
        End Property
        Public ReadOnly Property TaxPaid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid11
            End Get
        End Property
        Public ReadOnly Property TaxPaid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid12
            End Get
        End Property
        Public ReadOnly Property TaxPaidTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaidTotal
            End Get
        End Property
        Public ReadOnly Property TaxWith01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith01
            End Get
        End Property
        Public ReadOnly Property TaxWith02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith02
            End Get
        End Property
        Public ReadOnly Property TaxWith03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith03
            End Get
        End Property
        Public ReadOnly Property TaxWith04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith04
            End Get
        End Property
        Public ReadOnly Property TaxWith05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith05
            End Get
        End Property
        Public ReadOnly Property TaxWith06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith06
            End Get
        End Property
        Public ReadOnly Property TaxWith07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith07
            End Get
        End Property
        Public ReadOnly Property TaxWith08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith08
            End Get
        End Property
        Public ReadOnly Property TaxWith09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith09
            End Get
        End Property
        Public ReadOnly Property TaxWith10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith10
            End Get
        End Property
        Public ReadOnly Property TaxWith11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith11
            End Get
        End Property
        Public ReadOnly Property TaxWith12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith12
            End Get
        End Property
        Public ReadOnly Property TaxWithTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithTotal
            End Get
        End Property
        Public ReadOnly Property TaxDep01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep01
            End Get
        End Property
        Public ReadOnly Property TaxDep02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep02
            End Get
        End Property
        Public ReadOnly Property TaxDep03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep03
            End Get
        End Property
        Public ReadOnly Property TaxDep04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep04
            End Get
        End Property
        Public ReadOnly Property TaxDep05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep05
            End Get
        End Property
        Public ReadOnly Property TaxDep06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep06
            End Get
        End Property
        Public ReadOnly Property TaxDep07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep07
            End Get
        End Property
        Public ReadOnly Property TaxDep08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep08
            End Get
        End Property
        Public ReadOnly Property TaxDep09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep09
            End Get
        End Property
        Public ReadOnly Property TaxDep10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep10
            End Get
        End Property
        Public ReadOnly Property TaxDep11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep11
            End Get
        End Property
        Public ReadOnly Property TaxDep12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep12
            End Get
        End Property
        Public ReadOnly Property TaxDepTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDepTotal
            End Get
        End Property
        Public ReadOnly Property Diff01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff01
            End Get
        End Property
        Public ReadOnly Property Diff02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff02
            End Get
        End Property
        Public ReadOnly Property Diff03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff03
            End Get
        End Property
        Public ReadOnly Property Diff04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff04
            End Get
        End Property
        Public ReadOnly Property Diff05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff05
            End Get
        End Property
        Public ReadOnly Property Diff06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff06
            End Get
        End Property
        Public ReadOnly Property Diff07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff07
            End Get
        End Property
        Public ReadOnly Property Diff08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff08
            End Get
        End Property
        Public ReadOnly Property Diff09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff09
            End Get
        End Property
        Public ReadOnly Property Diff10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff10
            End Get
        End Property
        Public ReadOnly Property Diff11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff11
            End Get
        End Property
        Public ReadOnly Property Diff12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff12
            End Get
        End Property
        Public ReadOnly Property DiffTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiffTotal
            End Get
        End Property
        Public ReadOnly Property AmountToPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountToPaid
            End Get
        End Property
        Public ReadOnly Property CreditForwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditForward
            End Get
        End Property
        Public ReadOnly Property F4806B1TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1Title
            End Get
        End Property
        Public ReadOnly Property F4806B1DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1Date
            End Get
        End Property
        Public ReadOnly Property F4806B1TypeOfIndustryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1TypeOfIndustry
            End Get
        End Property
        Public ReadOnly Property OrigAmendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigAmend
            End Get
        End Property
        Public ReadOnly Property ChangeOfAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeOfAddress
            End Get
        End Property
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L10
            End Get
        End Property
    End Class

    Partial Public Class tblRptF4806B1DataTable
        Public Sub New()
            Me.New(False)
        End Sub
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New()
            Me.TableName = "tblRptF4806B1"
            Me.BeginInit()
            Me.InitClass()
            If (initExpressions = True) Then
                Me.InitExpressions()
            End If
            Me.EndInit()
        End Sub
        Public Function NewtblRptF4806B1Row() As tblRptF4806B1Row
            Return CType(Me.NewRow, tblRptF4806B1Row)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblRptF4806B1Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRptF4806B1Row)
        End Function
        Friend Sub InitExpressions()
            Me.F4806B1_C1_TotalColumn.Expression = "F4806B1_C1_L01+F4806B1_C1_L02+F4806B1_C1_L03+F4806B1_C1_L04+F4806B1_C1_L05+F4806B1_C1_L06+F4806B1_C1_L07+F4806B1_C1_L08+F4806B1_C1_L09+F4806B1_C1_L10"
            Me.F4806B1_C2_TotalColumn.Expression = "F4806B1_C2_L01+F4806B1_C2_L02+F4806B1_C2_L03+F4806B1_C2_L04+F4806B1_C2_L05+F4806B1_C2_L06+F4806B1_C2_L07+F4806B1_C2_L08+F4806B1_C2_L09+F4806B1_C2_L10"
            Me.F4806B1_C5_TotalColumn.Expression = "F4806B1_C5_L01+F4806B1_C5_L02+F4806B1_C5_L03+F4806B1_C5_L04+F4806B1_C5_L05+F4806B1_C5_L06+F4806B1_C5_L07+F4806B1_C5_L08+F4806B1_C5_L09+F4806B1_C5_L10"
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property
        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property
        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property
        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress1
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress2
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalCity
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalState
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalZip
            End Get
        End Property
        Public ReadOnly Property CompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhone
            End Get
        End Property
        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property
        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property
        Public ReadOnly Property CompanyBankAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBankAcct
            End Get
        End Property
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        Public ReadOnly Property CreatedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedDateTime
            End Get
        End Property
        Public ReadOnly Property CompanyPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPIN
            End Get
        End Property
        Public ReadOnly Property CompanyMuninIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyMuninID
            End Get
        End Property
        Public ReadOnly Property CompanyIndustrialCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIndustrialCode
            End Get
        End Property
        Public ReadOnly Property F4806B1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1ID
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L09
            End Get
        End Property
        Public ReadOnly Property TaxPaid01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid01
            End Get
        End Property
        Public ReadOnly Property TaxPaid02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid02
            End Get
        End Property
        Public ReadOnly Property TaxPaid03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid03
            End Get
        End Property
        Public ReadOnly Property TaxPaid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid04
            End Get
        End Property
        Public ReadOnly Property TaxPaid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid05
            End Get
        End Property
        Public ReadOnly Property TaxPaid06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid06
            End Get
        End Property
        Public ReadOnly Property TaxPaid07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid07
            End Get
        End Property
        Public ReadOnly Property TaxPaid08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid08
            End Get
        End Property
        Public ReadOnly Property TaxPaid09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid09
            End Get
        End Property
        Public ReadOnly Property TaxPaid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid10
            End Get
        End Property
        Public ReadOnly Property TaxPaid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid11
            End Get
        End Property
        Public ReadOnly Property TaxPaid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid12
            End Get
        End Property
        Public ReadOnly Property TaxPaidTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaidTotal
            End Get
        End Property
        Public ReadOnly Property TaxWith01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith01
            End Get
        End Property
        Public ReadOnly Property TaxWith02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith02
            End Get
        End Property
        Public ReadOnly Property TaxWith03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith03
            End Get
        End Property
        Public ReadOnly Property TaxWith04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith04
            End Get
        End Property
        Public ReadOnly Property TaxWith05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith05
            End Get
        End Property
        Public ReadOnly Property TaxWith06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith06
            End Get
        End Property
        Public ReadOnly Property TaxWith07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith07
            End Get
        End Property
        Public ReadOnly Property TaxWith08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith08
            End Get
        End Property
        Public ReadOnly Property TaxWith09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith09
            End Get
        End Property
        Public ReadOnly Property TaxWith10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith10
            End Get
        End Property
        Public ReadOnly Property TaxWith11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith11
            End Get
        End Property
        Public ReadOnly Property TaxWith12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith12
            End Get
        End Property
        Public ReadOnly Property TaxWithTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithTotal
            End Get
        End Property
        Public ReadOnly Property TaxDep01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep01
            End Get
        End Property
        Public ReadOnly Property TaxDep02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep02
            End Get
        End Property
        Public ReadOnly Property TaxDep03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep03
            End Get
        End Property
        Public ReadOnly Property TaxDep04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep04
            End Get
        End Property
        Public ReadOnly Property TaxDep05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep05
            End Get
        End Property
        Public ReadOnly Property TaxDep06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep06
            End Get
        End Property
        Public ReadOnly Property TaxDep07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep07
            End Get
        End Property
        Public ReadOnly Property TaxDep08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep08
            End Get
        End Property
        Public ReadOnly Property TaxDep09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep09
            End Get
        End Property
        Public ReadOnly Property TaxDep10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep10
            End Get
        End Property
        Public ReadOnly Property TaxDep11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep11
            End Get
        End Property
        Public ReadOnly Property TaxDep12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep12
            End Get
        End Property
        Public ReadOnly Property TaxDepTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDepTotal
            End Get
        End Property
        Public ReadOnly Property Diff01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff01
            End Get
        End Property
        Public ReadOnly Property Diff02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff02
            End Get
        End Property
        Public ReadOnly Property Diff03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff03
            End Get
        End Property
        Public ReadOnly Property Diff04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff04
            End Get
        End Property
        Public ReadOnly Property Diff05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff05
            End Get
        End Property
        Public ReadOnly Property Diff06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff06
            End Get
        End Property
        Public ReadOnly Property Diff07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff07
            End Get
        End Property
        Public ReadOnly Property Diff08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff08
            End Get
        End Property
        Public ReadOnly Property Diff09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff09
            End Get
        End Property
        Public ReadOnly Property Diff10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff10
            End Get
        End Property
        Public ReadOnly Property Diff11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff11
            End Get
        End Property
        Public ReadOnly Property Diff12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff12
            End Get
        End Property
        Public ReadOnly Property DiffTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiffTotal
            End Get
        End Property
        Public ReadOnly Property AmountToPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountToPaid
            End Get
        End Property
        Public ReadOnly Property CreditForwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditForward
            End Get
        End Property
        Public ReadOnly Property F4806B1TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1Title
            End Get
        End Property
        Public ReadOnly Property F4806B1DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1Date
            End Get
        End Property
        Public ReadOnly Property F4806B1TypeOfIndustryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1TypeOfIndustry
            End Get
        End Property
        Public ReadOnly Property ChangeOfAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeOfAddress
            End Get
        End Property
        Public ReadOnly Property OrigAmendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigAmend
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property
        Public ReadOnly Property PostalAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalAddress
            End Get
        End Property
        Public ReadOnly Property PostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalAddress1
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_Total
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_Total
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_Total
            End Get
        End Property
        Public ReadOnly Property PostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalAddress2
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L10
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L10
            End Get
        End Property
    End Class

    Partial Public Class tblBasicInfoDataTable
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblBasicInfo"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property
        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property
        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property
        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress1
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress2
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalCity
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalState
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalZip
            End Get
        End Property
        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property
        Public ReadOnly Property CompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhone
            End Get
        End Property
        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property
        Public ReadOnly Property CompanyBankAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBankAcct
            End Get
        End Property
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        Public ReadOnly Property CreatedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedDateTime
            End Get
        End Property
        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property
        Public ReadOnly Property CompanyPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPIN
            End Get
        End Property
        Public ReadOnly Property CompanyMuninIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyMuninID
            End Get
        End Property
        Public ReadOnly Property CompanyIndustrialCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIndustrialCode
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBasicInfoRow
            Get
                Return CType(Me.Rows(index), tblBasicInfoRow)
            End Get
        End Property
        Public Event tblBasicInfoRowChanging As tblBasicInfoRowChangeEventHandler
        Public Event tblBasicInfoRowChanged As tblBasicInfoRowChangeEventHandler
        Public Event tblBasicInfoRowDeleting As tblBasicInfoRowChangeEventHandler
        Public Event tblBasicInfoRowDeleted As tblBasicInfoRowChangeEventHandler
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
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnCompanyPhone = MyBase.Columns("CompanyPhone")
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
        End Sub
    End Class

    Partial Public Class tblMunicipalCodesDataTable
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblMunicipalCodes"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class tblF4806B1Row
        Public Function IsF4806B1IDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1IDColumn)
        End Function
        Public Sub SetF4806B1IDNull()
            Me(Me.tabletblF4806B1.F4806B1IDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.EntityIDColumn)
        End Function
        Public Sub SetEntityIDNull()
            Me(Me.tabletblF4806B1.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C1_L01Column)
        End Function
        Public Sub SetF4806B1_C1_L01Null()
            Me(Me.tabletblF4806B1.F4806B1_C1_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C1_L02Column)
        End Function
        Public Sub SetF4806B1_C1_L02Null()
            Me(Me.tabletblF4806B1.F4806B1_C1_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C1_L03Column)
        End Function
        Public Sub SetF4806B1_C1_L03Null()
            Me(Me.tabletblF4806B1.F4806B1_C1_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C1_L04Column)
        End Function
        Public Sub SetF4806B1_C1_L04Null()
            Me(Me.tabletblF4806B1.F4806B1_C1_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C1_L05Column)
        End Function
        Public Sub SetF4806B1_C1_L05Null()
            Me(Me.tabletblF4806B1.F4806B1_C1_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C1_L06Column)
        End Function
        Public Sub SetF4806B1_C1_L06Null()
            Me(Me.tabletblF4806B1.F4806B1_C1_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C1_L07Column)
        End Function
        Public Sub SetF4806B1_C1_L07Null()
            Me(Me.tabletblF4806B1.F4806B1_C1_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C1_L08Column)
        End Function
        Public Sub SetF4806B1_C1_L08Null()
            Me(Me.tabletblF4806B1.F4806B1_C1_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C1_L09Column)
        End Function
        Public Sub SetF4806B1_C1_L09Null()
            Me(Me.tabletblF4806B1.F4806B1_C1_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C2_L01Column)
        End Function
        Public Sub SetF4806B1_C2_L01Null()
            Me(Me.tabletblF4806B1.F4806B1_C2_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C2_L02Column)
        End Function
        Public Sub SetF4806B1_C2_L02Null()
            Me(Me.tabletblF4806B1.F4806B1_C2_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C2_L03Column)
        End Function
        Public Sub SetF4806B1_C2_L03Null()
            Me(Me.tabletblF4806B1.F4806B1_C2_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C2_L04Column)
        End Function
        Public Sub SetF4806B1_C2_L04Null()
            Me(Me.tabletblF4806B1.F4806B1_C2_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C2_L05Column)
        End Function
        Public Sub SetF4806B1_C2_L05Null()
            Me(Me.tabletblF4806B1.F4806B1_C2_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C2_L06Column)
        End Function
        Public Sub SetF4806B1_C2_L06Null()
            Me(Me.tabletblF4806B1.F4806B1_C2_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C2_L07Column)
        End Function
        Public Sub SetF4806B1_C2_L07Null()
            Me(Me.tabletblF4806B1.F4806B1_C2_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C2_L08Column)
        End Function
        Public Sub SetF4806B1_C2_L08Null()
            Me(Me.tabletblF4806B1.F4806B1_C2_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C2_L09Column)
        End Function
        Public Sub SetF4806B1_C2_L09Null()
            Me(Me.tabletblF4806B1.F4806B1_C2_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C3_L01Column)
        End Function
        Public Sub SetF4806B1_C3_L01Null()
            Me(Me.tabletblF4806B1.F4806B1_C3_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C3_L02Column)
        End Function
        Public Sub SetF4806B1_C3_L02Null()
            Me(Me.tabletblF4806B1.F4806B1_C3_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C3_L03Column)
        End Function
        Public Sub SetF4806B1_C3_L03Null()
            Me(Me.tabletblF4806B1.F4806B1_C3_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C3_L04Column)
        End Function
        Public Sub SetF4806B1_C3_L04Null()
            Me(Me.tabletblF4806B1.F4806B1_C3_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C3_L05Column)
        End Function
        Public Sub SetF4806B1_C3_L05Null()
            Me(Me.tabletblF4806B1.F4806B1_C3_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C3_L06Column)
        End Function
        Public Sub SetF4806B1_C3_L06Null()
            Me(Me.tabletblF4806B1.F4806B1_C3_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C3_L07Column)
        End Function
        Public Sub SetF4806B1_C3_L07Null()
            Me(Me.tabletblF4806B1.F4806B1_C3_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C3_L08Column)
        End Function
        Public Sub SetF4806B1_C3_L08Null()
            Me(Me.tabletblF4806B1.F4806B1_C3_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C3_L09Column)
        End Function
        Public Sub SetF4806B1_C3_L09Null()
            Me(Me.tabletblF4806B1.F4806B1_C3_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C4_L01Column)
        End Function
        Public Sub SetF4806B1_C4_L01Null()
            Me(Me.tabletblF4806B1.F4806B1_C4_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C4_L02Column)
        End Function
        Public Sub SetF4806B1_C4_L02Null()
            Me(Me.tabletblF4806B1.F4806B1_C4_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C4_L03Column)
        End Function
        Public Sub SetF4806B1_C4_L03Null()
            Me(Me.tabletblF4806B1.F4806B1_C4_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C4_L04Column)
        End Function
        Public Sub SetF4806B1_C4_L04Null()
            Me(Me.tabletblF4806B1.F4806B1_C4_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C4_L05Column)
        End Function
        Public Sub SetF4806B1_C4_L05Null()
            Me(Me.tabletblF4806B1.F4806B1_C4_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C4_L06Column)
        End Function
        Public Sub SetF4806B1_C4_L06Null()
            Me(Me.tabletblF4806B1.F4806B1_C4_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C4_L07Column)
        End Function
        Public Sub SetF4806B1_C4_L07Null()
            Me(Me.tabletblF4806B1.F4806B1_C4_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C4_L08Column)
        End Function
        Public Sub SetF4806B1_C4_L08Null()
            Me(Me.tabletblF4806B1.F4806B1_C4_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C4_L09Column)
        End Function
        Public Sub SetF4806B1_C4_L09Null()
            Me(Me.tabletblF4806B1.F4806B1_C4_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C5_L01Column)
        End Function
        Public Sub SetF4806B1_C5_L01Null()
            Me(Me.tabletblF4806B1.F4806B1_C5_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C5_L02Column)
        End Function
        Public Sub SetF4806B1_C5_L02Null()
            Me(Me.tabletblF4806B1.F4806B1_C5_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C5_L03Column)
        End Function
        Public Sub SetF4806B1_C5_L03Null()
            Me(Me.tabletblF4806B1.F4806B1_C5_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C5_L04Column)
        End Function
        Public Sub SetF4806B1_C5_L04Null()
            Me(Me.tabletblF4806B1.F4806B1_C5_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C5_L05Column)
        End Function
        Public Sub SetF4806B1_C5_L05Null()
            Me(Me.tabletblF4806B1.F4806B1_C5_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C5_L06Column)
        End Function
        Public Sub SetF4806B1_C5_L06Null()
            Me(Me.tabletblF4806B1.F4806B1_C5_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C5_L07Column)
        End Function
        Public Sub SetF4806B1_C5_L07Null()
            Me(Me.tabletblF4806B1.F4806B1_C5_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C5_L08Column)
        End Function
        Public Sub SetF4806B1_C5_L08Null()
            Me(Me.tabletblF4806B1.F4806B1_C5_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C5_L09Column)
        End Function
        Public Sub SetF4806B1_C5_L09Null()
            Me(Me.tabletblF4806B1.F4806B1_C5_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C6_L01Column)
        End Function
        Public Sub SetF4806B1_C6_L01Null()
            Me(Me.tabletblF4806B1.F4806B1_C6_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C6_L02Column)
        End Function
        Public Sub SetF4806B1_C6_L02Null()
            Me(Me.tabletblF4806B1.F4806B1_C6_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C6_L03Column)
        End Function
        Public Sub SetF4806B1_C6_L03Null()
            Me(Me.tabletblF4806B1.F4806B1_C6_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C6_L04Column)
        End Function
        Public Sub SetF4806B1_C6_L04Null()
            Me(Me.tabletblF4806B1.F4806B1_C6_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C6_L05Column)
        End Function
        Public Sub SetF4806B1_C6_L05Null()
            Me(Me.tabletblF4806B1.F4806B1_C6_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C6_L06Column)
        End Function
        Public Sub SetF4806B1_C6_L06Null()
            Me(Me.tabletblF4806B1.F4806B1_C6_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C6_L07Column)
        End Function
        Public Sub SetF4806B1_C6_L07Null()
            Me(Me.tabletblF4806B1.F4806B1_C6_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C6_L08Column)
        End Function
        Public Sub SetF4806B1_C6_L08Null()
            Me(Me.tabletblF4806B1.F4806B1_C6_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C6_L09Column)
        End Function
        Public Sub SetF4806B1_C6_L09Null()
            Me(Me.tabletblF4806B1.F4806B1_C6_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C7_L01Column)
        End Function
        Public Sub SetF4806B1_C7_L01Null()
            Me(Me.tabletblF4806B1.F4806B1_C7_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C7_L02Column)
        End Function
        Public Sub SetF4806B1_C7_L02Null()
            Me(Me.tabletblF4806B1.F4806B1_C7_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C7_L03Column)
        End Function
        Public Sub SetF4806B1_C7_L03Null()
            Me(Me.tabletblF4806B1.F4806B1_C7_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C7_L04Column)
        End Function
        Public Sub SetF4806B1_C7_L04Null()
            Me(Me.tabletblF4806B1.F4806B1_C7_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C7_L05Column)
        End Function
        Public Sub SetF4806B1_C7_L05Null()
            Me(Me.tabletblF4806B1.F4806B1_C7_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C7_L06Column)
        End Function
        Public Sub SetF4806B1_C7_L06Null()
            Me(Me.tabletblF4806B1.F4806B1_C7_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C7_L07Column)
        End Function
        Public Sub SetF4806B1_C7_L07Null()
            Me(Me.tabletblF4806B1.F4806B1_C7_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C7_L08Column)
        End Function
        Public Sub SetF4806B1_C7_L08Null()
            Me(Me.tabletblF4806B1.F4806B1_C7_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C7_L09Column)
        End Function
        Public Sub SetF4806B1_C7_L09Null()
            Me(Me.tabletblF4806B1.F4806B1_C7_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid01Column)
        End Function
        Public Sub SetTaxPaid01Null()
            Me(Me.tabletblF4806B1.TaxPaid01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid02Column)
        End Function
        Public Sub SetTaxPaid02Null()
            Me(Me.tabletblF4806B1.TaxPaid02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid03Column)
        End Function
        Public Sub SetTaxPaid03Null()
            Me(Me.tabletblF4806B1.TaxPaid03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid04Column)
        End Function
        Public Sub SetTaxPaid04Null()
            Me(Me.tabletblF4806B1.TaxPaid04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid05Column)
        End Function
        Public Sub SetTaxPaid05Null()
            Me(Me.tabletblF4806B1.TaxPaid05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid06Column)
        End Function
        Public Sub SetTaxPaid06Null()
            Me(Me.tabletblF4806B1.TaxPaid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid07Column)
        End Function
        Public Sub SetTaxPaid07Null()
            Me(Me.tabletblF4806B1.TaxPaid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid08Column)
        End Function
        Public Sub SetTaxPaid08Null()
            Me(Me.tabletblF4806B1.TaxPaid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid09Column)
        End Function
        Public Sub SetTaxPaid09Null()
            Me(Me.tabletblF4806B1.TaxPaid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid10Column)
        End Function
        Public Sub SetTaxPaid10Null()
            Me(Me.tabletblF4806B1.TaxPaid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid11Column)
        End Function
        Public Sub SetTaxPaid11Null()
            Me(Me.tabletblF4806B1.TaxPaid11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid12Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaid12Column)
        End Function
        Public Sub SetTaxPaid12Null()
            Me(Me.tabletblF4806B1.TaxPaid12Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaidTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxPaidTotalColumn)
        End Function
        Public Sub SetTaxPaidTotalNull()
            Me(Me.tabletblF4806B1.TaxPaidTotalColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith01Column)
        End Function
        Public Sub SetTaxWith01Null()
            Me(Me.tabletblF4806B1.TaxWith01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith02Column)
        End Function
        Public Sub SetTaxWith02Null()
            Me(Me.tabletblF4806B1.TaxWith02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith03Column)
        End Function
        Public Sub SetTaxWith03Null()
            Me(Me.tabletblF4806B1.TaxWith03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith04Column)
        End Function
        Public Sub SetTaxWith04Null()
            Me(Me.tabletblF4806B1.TaxWith04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith05Column)
        End Function
        Public Sub SetTaxWith05Null()
            Me(Me.tabletblF4806B1.TaxWith05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith06Column)
        End Function
        Public Sub SetTaxWith06Null()
            Me(Me.tabletblF4806B1.TaxWith06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith07Column)
        End Function
        Public Sub SetTaxWith07Null()
            Me(Me.tabletblF4806B1.TaxWith07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith08Column)
        End Function
        Public Sub SetTaxWith08Null()
            Me(Me.tabletblF4806B1.TaxWith08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith09Column)
        End Function
        Public Sub SetTaxWith09Null()
            Me(Me.tabletblF4806B1.TaxWith09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith10Column)
        End Function
        Public Sub SetTaxWith10Null()
            Me(Me.tabletblF4806B1.TaxWith10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith11Column)
        End Function
        Public Sub SetTaxWith11Null()
            Me(Me.tabletblF4806B1.TaxWith11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith12Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWith12Column)
        End Function
        Public Sub SetTaxWith12Null()
            Me(Me.tabletblF4806B1.TaxWith12Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWithTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxWithTotalColumn)
        End Function
        Public Sub SetTaxWithTotalNull()
            Me(Me.tabletblF4806B1.TaxWithTotalColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep01Column)
        End Function
        Public Sub SetTaxDep01Null()
            Me(Me.tabletblF4806B1.TaxDep01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep02Column)
        End Function
        Public Sub SetTaxDep02Null()
            Me(Me.tabletblF4806B1.TaxDep02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep03Column)
        End Function
        Public Sub SetTaxDep03Null()
            Me(Me.tabletblF4806B1.TaxDep03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep04Column)
        End Function
        Public Sub SetTaxDep04Null()
            Me(Me.tabletblF4806B1.TaxDep04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep05Column)
        End Function
        Public Sub SetTaxDep05Null()
            Me(Me.tabletblF4806B1.TaxDep05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep06Column)
        End Function
        Public Sub SetTaxDep06Null()
            Me(Me.tabletblF4806B1.TaxDep06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep07Column)
        End Function
        Public Sub SetTaxDep07Null()
            Me(Me.tabletblF4806B1.TaxDep07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep08Column)
        End Function
        Public Sub SetTaxDep08Null()
            Me(Me.tabletblF4806B1.TaxDep08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep09Column)
        End Function
        Public Sub SetTaxDep09Null()
            Me(Me.tabletblF4806B1.TaxDep09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep10Column)
        End Function
        Public Sub SetTaxDep10Null()
            Me(Me.tabletblF4806B1.TaxDep10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep11Column)
        End Function
        Public Sub SetTaxDep11Null()
            Me(Me.tabletblF4806B1.TaxDep11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep12Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDep12Column)
        End Function
        Public Sub SetTaxDep12Null()
            Me(Me.tabletblF4806B1.TaxDep12Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDepTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.TaxDepTotalColumn)
        End Function
        Public Sub SetTaxDepTotalNull()
            Me(Me.tabletblF4806B1.TaxDepTotalColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff01Column)
        End Function
        Public Sub SetDiff01Null()
            Me(Me.tabletblF4806B1.Diff01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff02Column)
        End Function
        Public Sub SetDiff02Null()
            Me(Me.tabletblF4806B1.Diff02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff03Column)
        End Function
        Public Sub SetDiff03Null()
            Me(Me.tabletblF4806B1.Diff03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff04Column)
        End Function
        Public Sub SetDiff04Null()
            Me(Me.tabletblF4806B1.Diff04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff05Column)
        End Function
        Public Sub SetDiff05Null()
            Me(Me.tabletblF4806B1.Diff05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff06Column)
        End Function
        Public Sub SetDiff06Null()
            Me(Me.tabletblF4806B1.Diff06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff07Column)
        End Function
        Public Sub SetDiff07Null()
            Me(Me.tabletblF4806B1.Diff07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff08Column)
        End Function
        Public Sub SetDiff08Null()
            Me(Me.tabletblF4806B1.Diff08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff09Column)
        End Function
        Public Sub SetDiff09Null()
            Me(Me.tabletblF4806B1.Diff09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff10Column)
        End Function
        Public Sub SetDiff10Null()
            Me(Me.tabletblF4806B1.Diff10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff11Column)
        End Function
        Public Sub SetDiff11Null()
            Me(Me.tabletblF4806B1.Diff11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff12Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.Diff12Column)
        End Function
        Public Sub SetDiff12Null()
            Me(Me.tabletblF4806B1.Diff12Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiffTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.DiffTotalColumn)
        End Function
        Public Sub SetDiffTotalNull()
            Me(Me.tabletblF4806B1.DiffTotalColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAmountToPaidNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.AmountToPaidColumn)
        End Function
        Public Sub SetAmountToPaidNull()
            Me(Me.tabletblF4806B1.AmountToPaidColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCreditForwardNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.CreditForwardColumn)
        End Function
        Public Sub SetCreditForwardNull()
            Me(Me.tabletblF4806B1.CreditForwardColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1TitleNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1TitleColumn)
        End Function
        Public Sub SetF4806B1TitleNull()
            Me(Me.tabletblF4806B1.F4806B1TitleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1DateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1DateColumn)
        End Function
        Public Sub SetF4806B1DateNull()
            Me(Me.tabletblF4806B1.F4806B1DateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1TypeOfIndustryNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1TypeOfIndustryColumn)
        End Function
        Public Sub SetF4806B1TypeOfIndustryNull()
            Me(Me.tabletblF4806B1.F4806B1TypeOfIndustryColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsOrigAmendNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.OrigAmendColumn)
        End Function
        Public Sub SetOrigAmendNull()
            Me(Me.tabletblF4806B1.OrigAmendColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsChangeOfAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.ChangeOfAddressColumn)
        End Function
        Public Sub SetChangeOfAddressNull()
            Me(Me.tabletblF4806B1.ChangeOfAddressColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.AmendedDateColumn)
        End Function
        Public Sub SetAmendedDateNull()
            Me(Me.tabletblF4806B1.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEFiledNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.EFiledColumn)
        End Function
        Public Sub SetEFiledNull()
            Me(Me.tabletblF4806B1.EFiledColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEfiledDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.EfiledDateColumn)
        End Function
        Public Sub SetEfiledDateNull()
            Me(Me.tabletblF4806B1.EfiledDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C2_L10Column)
        End Function
        Public Sub SetF4806B1_C2_L10Null()
            Me(Me.tabletblF4806B1.F4806B1_C2_L10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C3_L10Column)
        End Function
        Public Property F4806B1_C6_L10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C6_L10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L10' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF4806B1.F4806B1_C6_L10Column) = value
            End Set
        End Property
        Public Property F4806B1_C7_L10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C7_L10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L10' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF4806B1.F4806B1_C7_L10Column) = value
            End Set
        End Property
        Public Property F4806B1_C1_L10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L10' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF4806B1.F4806B1_C1_L10Column) = value
            End Set
        End Property
    End Class

    Partial Public Class tblRptF4806B1Row
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyNameColumn)
        End Function
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblRptF4806B1.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyIDNumberColumn)
        End Function
        Public Sub SetCompanyIDNumberNull()
            Me(Me.tabletblRptF4806B1.CompanyIDNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.ContactPersonColumn)
        End Function
        Public Sub SetContactPersonNull()
            Me(Me.tabletblRptF4806B1.ContactPersonColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.ContactPhoneColumn)
        End Function
        Public Sub SetContactPhoneNull()
            Me(Me.tabletblRptF4806B1.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.ContactEmailColumn)
        End Function
        Public Sub SetContactEmailNull()
            Me(Me.tabletblRptF4806B1.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPostalAddress1Column)
        End Function
        Public Sub SetCompanyPostalAddress1Null()
            Me(Me.tabletblRptF4806B1.CompanyPostalAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPostalAddress2Column)
        End Function
        Public Sub SetCompanyPostalAddress2Null()
            Me(Me.tabletblRptF4806B1.CompanyPostalAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPostalCityColumn)
        End Function
        Public Sub SetCompanyPostalCityNull()
            Me(Me.tabletblRptF4806B1.CompanyPostalCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPostalStateColumn)
        End Function
        Public Sub SetCompanyPostalStateNull()
            Me(Me.tabletblRptF4806B1.CompanyPostalStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPostalZipColumn)
        End Function
        Public Sub SetCompanyPostalZipNull()
            Me(Me.tabletblRptF4806B1.CompanyPostalZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhysicalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPhysicalAddress1Column)
        End Function
        Public Sub SetCompanyPhysicalAddress1Null()
            Me(Me.tabletblRptF4806B1.CompanyPhysicalAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhysicalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPhysicalAddress2Column)
        End Function
        Public Sub SetCompanyPhysicalAddress2Null()
            Me(Me.tabletblRptF4806B1.CompanyPhysicalAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPhysicalCityColumn)
        End Function
        Public Sub SetCompanyPhysicalCityNull()
            Me(Me.tabletblRptF4806B1.CompanyPhysicalCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhysicalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPhysicalStateColumn)
        End Function
        Public Sub SetCompanyPhysicalStateNull()
            Me(Me.tabletblRptF4806B1.CompanyPhysicalStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhysicalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPhysicalZipColumn)
        End Function
        Public Sub SetCompanyPhysicalZipNull()
            Me(Me.tabletblRptF4806B1.CompanyPhysicalZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPhoneColumn)
        End Function
        Public Sub SetCompanyPhoneNull()
            Me(Me.tabletblRptF4806B1.CompanyPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyTypeofBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyTypeofBusinessColumn)
        End Function
        Public Sub SetCompanyTypeofBusinessNull()
            Me(Me.tabletblRptF4806B1.CompanyTypeofBusinessColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyTaxYearColumn)
        End Function
        Public Sub SetCompanyTaxYearNull()
            Me(Me.tabletblRptF4806B1.CompanyTaxYearColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyBankAcctColumn)
        End Function
        Public Sub SetCompanyBankAcctNull()
            Me(Me.tabletblRptF4806B1.CompanyBankAcctColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCreatedByNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CreatedByColumn)
        End Function
        Public Sub SetCreatedByNull()
            Me(Me.tabletblRptF4806B1.CreatedByColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCreatedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CreatedDateTimeColumn)
        End Function
        Public Sub SetCreatedDateTimeNull()
            Me(Me.tabletblRptF4806B1.CreatedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyPINColumn)
        End Function
        Public Sub SetCompanyPINNull()
            Me(Me.tabletblRptF4806B1.CompanyPINColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyMuninIDNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyMuninIDColumn)
        End Function
        Public Sub SetCompanyMuninIDNull()
            Me(Me.tabletblRptF4806B1.CompanyMuninIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CompanyIndustrialCodeColumn)
        End Function
        Public Sub SetCompanyIndustrialCodeNull()
            Me(Me.tabletblRptF4806B1.CompanyIndustrialCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1IDNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1IDColumn)
        End Function
        Public Sub SetF4806B1IDNull()
            Me(Me.tabletblRptF4806B1.F4806B1IDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C1_L01Column)
        End Function
        Public Sub SetF4806B1_C1_L01Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C1_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C1_L02Column)
        End Function
        Public Sub SetF4806B1_C1_L02Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C1_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C1_L03Column)
        End Function
        Public Sub SetF4806B1_C1_L03Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C1_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C1_L04Column)
        End Function
        Public Sub SetF4806B1_C1_L04Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C1_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C1_L05Column)
        End Function
        Public Sub SetF4806B1_C1_L05Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C1_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C1_L06Column)
        End Function
        Public Sub SetF4806B1_C1_L06Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C1_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C1_L07Column)
        End Function
        Public Sub SetF4806B1_C1_L07Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C1_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C1_L08Column)
        End Function
        Public Sub SetF4806B1_C1_L08Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C1_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C1_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C1_L09Column)
        End Function
        Public Sub SetF4806B1_C1_L09Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C1_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C2_L01Column)
        End Function
        Public Sub SetF4806B1_C2_L01Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C2_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C2_L02Column)
        End Function
        Public Sub SetF4806B1_C2_L02Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C2_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C2_L03Column)
        End Function
        Public Sub SetF4806B1_C2_L03Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C2_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C2_L04Column)
        End Function
        Public Sub SetF4806B1_C2_L04Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C2_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C2_L05Column)
        End Function
        Public Sub SetF4806B1_C2_L05Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C2_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C2_L06Column)
        End Function
        Public Sub SetF4806B1_C2_L06Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C2_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C2_L07Column)
        End Function
        Public Sub SetF4806B1_C2_L07Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C2_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C2_L08Column)
        End Function
        Public Sub SetF4806B1_C2_L08Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C2_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C2_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C2_L09Column)
        End Function
        Public Sub SetF4806B1_C2_L09Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C2_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C3_L01Column)
        End Function
        Public Sub SetF4806B1_C3_L01Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C3_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C3_L02Column)
        End Function
        Public Sub SetF4806B1_C3_L02Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C3_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C3_L03Column)
        End Function
        Public Sub SetF4806B1_C3_L03Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C3_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C3_L04Column)
        End Function
        Public Sub SetF4806B1_C3_L04Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C3_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C3_L05Column)
        End Function
        Public Sub SetF4806B1_C3_L05Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C3_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C3_L06Column)
        End Function
        Public Sub SetF4806B1_C3_L06Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C3_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C3_L07Column)
        End Function
        Public Sub SetF4806B1_C3_L07Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C3_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C3_L08Column)
        End Function
        Public Sub SetF4806B1_C3_L08Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C3_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C3_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C3_L09Column)
        End Function
        Public Sub SetF4806B1_C3_L09Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C3_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C4_L01Column)
        End Function
        Public Sub SetF4806B1_C4_L01Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C4_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C4_L02Column)
        End Function
        Public Sub SetF4806B1_C4_L02Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C4_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C4_L03Column)
        End Function
        Public Sub SetF4806B1_C4_L03Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C4_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C4_L04Column)
        End Function
        Public Sub SetF4806B1_C4_L04Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C4_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C4_L05Column)
        End Function
        Public Sub SetF4806B1_C4_L05Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C4_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C4_L06Column)
        End Function
        Public Sub SetF4806B1_C4_L06Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C4_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C4_L07Column)
        End Function
        Public Sub SetF4806B1_C4_L07Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C4_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C4_L08Column)
        End Function
        Public Sub SetF4806B1_C4_L08Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C4_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C4_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C4_L09Column)
        End Function
        Public Sub SetF4806B1_C4_L09Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C4_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C5_L01Column)
        End Function
        Public Sub SetF4806B1_C5_L01Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C5_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C5_L02Column)
        End Function
        Public Sub SetF4806B1_C5_L02Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C5_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C5_L03Column)
        End Function
        Public Sub SetF4806B1_C5_L03Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C5_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C5_L04Column)
        End Function
        Public Sub SetF4806B1_C5_L04Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C5_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C5_L05Column)
        End Function
        Public Sub SetF4806B1_C5_L05Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C5_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C5_L06Column)
        End Function
        Public Sub SetF4806B1_C5_L06Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C5_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C5_L07Column)
        End Function
        Public Sub SetF4806B1_C5_L07Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C5_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C5_L08Column)
        End Function
        Public Sub SetF4806B1_C5_L08Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C5_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C5_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C5_L09Column)
        End Function
        Public Sub SetF4806B1_C5_L09Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C5_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C6_L01Column)
        End Function
        Public Sub SetF4806B1_C6_L01Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C6_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C6_L02Column)
        End Function
        Public Sub SetF4806B1_C6_L02Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C6_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C6_L03Column)
        End Function
        Public Sub SetF4806B1_C6_L03Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C6_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C6_L04Column)
        End Function
        Public Sub SetF4806B1_C6_L04Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C6_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C6_L05Column)
        End Function
        Public Sub SetF4806B1_C6_L05Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C6_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C6_L06Column)
        End Function
        Public Sub SetF4806B1_C6_L06Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C6_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C6_L07Column)
        End Function
        Public Sub SetF4806B1_C6_L07Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C6_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C6_L08Column)
        End Function
        Public Sub SetF4806B1_C6_L08Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C6_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C6_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C6_L09Column)
        End Function
        Public Sub SetF4806B1_C6_L09Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C6_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C7_L01Column)
        End Function
        Public Sub SetF4806B1_C7_L01Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C7_L01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C7_L02Column)
        End Function
        Public Sub SetF4806B1_C7_L02Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C7_L02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C7_L03Column)
        End Function
        Public Sub SetF4806B1_C7_L03Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C7_L03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C7_L04Column)
        End Function
        Public Sub SetF4806B1_C7_L04Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C7_L04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C7_L05Column)
        End Function
        Public Sub SetF4806B1_C7_L05Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C7_L05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C7_L06Column)
        End Function
        Public Sub SetF4806B1_C7_L06Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C7_L06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C7_L07Column)
        End Function
        Public Sub SetF4806B1_C7_L07Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C7_L07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C7_L08Column)
        End Function
        Public Sub SetF4806B1_C7_L08Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C7_L08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806B1_C7_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1_C7_L09Column)
        End Function
        Public Sub SetF4806B1_C7_L09Null()
            Me(Me.tabletblRptF4806B1.F4806B1_C7_L09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid01Column)
        End Function
        Public Sub SetTaxPaid01Null()
            Me(Me.tabletblRptF4806B1.TaxPaid01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid02Column)
        End Function
        Public Sub SetTaxPaid02Null()
            Me(Me.tabletblRptF4806B1.TaxPaid02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid03Column)
        End Function
        Public Sub SetTaxPaid03Null()
            Me(Me.tabletblRptF4806B1.TaxPaid03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid04Column)
        End Function
        Public Sub SetTaxPaid04Null()
            Me(Me.tabletblRptF4806B1.TaxPaid04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid05Column)
        End Function
        Public Sub SetTaxPaid05Null()
            Me(Me.tabletblRptF4806B1.TaxPaid05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid06Column)
        End Function
        Public Sub SetTaxPaid06Null()
            Me(Me.tabletblRptF4806B1.TaxPaid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid07Column)
        End Function
        Public Sub SetTaxPaid07Null()
            Me(Me.tabletblRptF4806B1.TaxPaid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid08Column)
        End Function
        Public Sub SetTaxPaid08Null()
            Me(Me.tabletblRptF4806B1.TaxPaid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid09Column)
        End Function
        Public Sub SetTaxPaid09Null()
            Me(Me.tabletblRptF4806B1.TaxPaid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid10Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid10Column)
        End Function
        Public Sub SetTaxPaid10Null()
            Me(Me.tabletblRptF4806B1.TaxPaid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid11Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid11Column)
        End Function
        Public Sub SetTaxPaid11Null()
            Me(Me.tabletblRptF4806B1.TaxPaid11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaid12Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaid12Column)
        End Function
        Public Sub SetTaxPaid12Null()
            Me(Me.tabletblRptF4806B1.TaxPaid12Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxPaidTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxPaidTotalColumn)
        End Function
        Public Sub SetTaxPaidTotalNull()
            Me(Me.tabletblRptF4806B1.TaxPaidTotalColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith01Column)
        End Function
        Public Sub SetTaxWith01Null()
            Me(Me.tabletblRptF4806B1.TaxWith01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith02Column)
        End Function
        Public Sub SetTaxWith02Null()
            Me(Me.tabletblRptF4806B1.TaxWith02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith03Column)
        End Function
        Public Sub SetTaxWith03Null()
            Me(Me.tabletblRptF4806B1.TaxWith03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith04Column)
        End Function
        Public Sub SetTaxWith04Null()
            Me(Me.tabletblRptF4806B1.TaxWith04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith05Column)
        End Function
        Public Sub SetTaxWith05Null()
            Me(Me.tabletblRptF4806B1.TaxWith05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith06Column)
        End Function
        Public Sub SetTaxWith06Null()
            Me(Me.tabletblRptF4806B1.TaxWith06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith07Column)
        End Function
        Public Sub SetTaxWith07Null()
            Me(Me.tabletblRptF4806B1.TaxWith07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith08Column)
        End Function
        Public Sub SetTaxWith08Null()
            Me(Me.tabletblRptF4806B1.TaxWith08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith09Column)
        End Function
        Public Sub SetTaxWith09Null()
            Me(Me.tabletblRptF4806B1.TaxWith09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith10Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith10Column)
        End Function
        Public Sub SetTaxWith10Null()
            Me(Me.tabletblRptF4806B1.TaxWith10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith11Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith11Column)
        End Function
        Public Sub SetTaxWith11Null()
            Me(Me.tabletblRptF4806B1.TaxWith11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWith12Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWith12Column)
        End Function
        Public Sub SetTaxWith12Null()
            Me(Me.tabletblRptF4806B1.TaxWith12Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxWithTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxWithTotalColumn)
        End Function
        Public Sub SetTaxWithTotalNull()
            Me(Me.tabletblRptF4806B1.TaxWithTotalColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep01Column)
        End Function
        Public Sub SetTaxDep01Null()
            Me(Me.tabletblRptF4806B1.TaxDep01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep02Column)
        End Function
        Public Sub SetTaxDep02Null()
            Me(Me.tabletblRptF4806B1.TaxDep02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep03Column)
        End Function
        Public Sub SetTaxDep03Null()
            Me(Me.tabletblRptF4806B1.TaxDep03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep04Column)
        End Function
        Public Sub SetTaxDep04Null()
            Me(Me.tabletblRptF4806B1.TaxDep04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep05Column)
        End Function
        Public Sub SetTaxDep05Null()
            Me(Me.tabletblRptF4806B1.TaxDep05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep06Column)
        End Function
        Public Sub SetTaxDep06Null()
            Me(Me.tabletblRptF4806B1.TaxDep06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep07Column)
        End Function
        Public Sub SetTaxDep07Null()
            Me(Me.tabletblRptF4806B1.TaxDep07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep08Column)
        End Function
        Public Sub SetTaxDep08Null()
            Me(Me.tabletblRptF4806B1.TaxDep08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep09Column)
        End Function
        Public Sub SetTaxDep09Null()
            Me(Me.tabletblRptF4806B1.TaxDep09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep10Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep10Column)
        End Function
        Public Sub SetTaxDep10Null()
            Me(Me.tabletblRptF4806B1.TaxDep10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep11Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep11Column)
        End Function
        Public Sub SetTaxDep11Null()
            Me(Me.tabletblRptF4806B1.TaxDep11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDep12Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDep12Column)
        End Function
        Public Sub SetTaxDep12Null()
            Me(Me.tabletblRptF4806B1.TaxDep12Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaxDepTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.TaxDepTotalColumn)
        End Function
        Public Sub SetTaxDepTotalNull()
            Me(Me.tabletblRptF4806B1.TaxDepTotalColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff01Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff01Column)
        End Function
        Public Sub SetDiff01Null()
            Me(Me.tabletblRptF4806B1.Diff01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff02Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff02Column)
        End Function
        Public Sub SetDiff02Null()
            Me(Me.tabletblRptF4806B1.Diff02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff03Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff03Column)
        End Function
        Public Sub SetDiff03Null()
            Me(Me.tabletblRptF4806B1.Diff03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff04Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff04Column)
        End Function
        Public Sub SetDiff04Null()
            Me(Me.tabletblRptF4806B1.Diff04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff05Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff05Column)
        End Function
        Public Sub SetDiff05Null()
            Me(Me.tabletblRptF4806B1.Diff05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff06Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff06Column)
        End Function
        Public Sub SetDiff06Null()
            Me(Me.tabletblRptF4806B1.Diff06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff07Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff07Column)
        End Function
        Public Sub SetDiff07Null()
            Me(Me.tabletblRptF4806B1.Diff07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff08Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff08Column)
        End Function
        Public Sub SetDiff08Null()
            Me(Me.tabletblRptF4806B1.Diff08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff09Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff09Column)
        End Function
        Public Sub SetDiff09Null()
            Me(Me.tabletblRptF4806B1.Diff09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff10Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff10Column)
        End Function
        Public Sub SetDiff10Null()
            Me(Me.tabletblRptF4806B1.Diff10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff11Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff11Column)
        End Function
        Public Sub SetDiff11Null()
            Me(Me.tabletblRptF4806B1.Diff11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiff12Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.Diff12Column)
        End Function
        Public Sub SetDiff12Null()
            Me(Me.tabletblRptF4806B1.Diff12Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiffTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.DiffTotalColumn)
        End Function
        Public Sub SetDiffTotalNull()
            Me(Me.tabletblRptF4806B1.DiffTotalColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAmountToPaidNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.AmountToPaidColumn)
        End Function
        Public Sub SetAmountToPaidNull()
            Me(Me.tabletblRptF4806B1.AmountToPaidColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CreditForward() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.CreditForwardColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditForward' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.CreditForwardColumn) = value
            End Set
        End Property
        Public Function IsCreditForwardNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.CreditForwardColumn)
        End Function
        Public Sub SetCreditForwardNull()
            Me(Me.tabletblRptF4806B1.CreditForwardColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806B1Title() As String
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1TitleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1Title' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblRptF4806B1.F4806B1TitleColumn) = value
            End Set
        End Property
        Public Function IsF4806B1TitleNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1TitleColumn)
        End Function
        Public Sub SetF4806B1TitleNull()
            Me(Me.tabletblRptF4806B1.F4806B1TitleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806B1Date() As String
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1DateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1Date' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblRptF4806B1.F4806B1DateColumn) = value
            End Set
        End Property
        Public Function IsF4806B1DateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1DateColumn)
        End Function
        Public Sub SetF4806B1DateNull()
            Me(Me.tabletblRptF4806B1.F4806B1DateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806B1TypeOfIndustry() As String
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1TypeOfIndustryColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1TypeOfIndustry' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblRptF4806B1.F4806B1TypeOfIndustryColumn) = value
            End Set
        End Property
        Public Function IsF4806B1TypeOfIndustryNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.F4806B1TypeOfIndustryColumn)
        End Function
        Public Sub SetF4806B1TypeOfIndustryNull()
            Me(Me.tabletblRptF4806B1.F4806B1TypeOfIndustryColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ChangeOfAddress() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.ChangeOfAddressColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeOfAddress' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletblRptF4806B1.ChangeOfAddressColumn) = value
            End Set
        End Property
        Public Function IsChangeOfAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.ChangeOfAddressColumn)
        End Function
        Public Sub SetChangeOfAddressNull()
            Me(Me.tabletblRptF4806B1.ChangeOfAddressColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property OrigAmend() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.OrigAmendColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigAmend' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblRptF4806B1.OrigAmendColumn) = value
            End Set
        End Property
        Public Function IsOrigAmendNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.OrigAmendColumn)
        End Function
        Public Sub SetOrigAmendNull()
            Me(Me.tabletblRptF4806B1.OrigAmendColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.EntityIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletblRptF4806B1.EntityIDColumn) = value
            End Set
        End Property
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.EntityIDColumn)
        End Function
        Public Sub SetEntityIDNull()
            Me(Me.tabletblRptF4806B1.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.AmendedDateColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblRptF4806B1.AmendedDateColumn) = value
            End Set
        End Property
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4806B1.AmendedDateColumn)
        End Function
        Public Sub SetAmendedDateNull()
            Me(Me.tabletblRptF4806B1.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PostalAddress() As String
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.PostalAddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblRptF4806B1.PostalAddressColumn) = value
            End Set
        End Property
        Public Property PostalAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.PostalAddress1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress1' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblRptF4806B1.PostalAddress1Column) = value
            End Set
        End Property
        Public Property F4806B1_C1_Total() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_TotalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_Total' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.F4806B1_C1_TotalColumn) = value
            End Set
        End Property
        Public Property F4806B1_C2_Total() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C2_TotalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_Total' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.F4806B1_C2_TotalColumn) = value
            End Set
        End Property
        Public Property F4806B1_C5_Total() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C5_TotalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_Total' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.F4806B1_C5_TotalColumn) = value
            End Set
        End Property
        Public Property PostalAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.PostalAddress2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress2' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblRptF4806B1.PostalAddress2Column) = value
            End Set
        End Property
        Public Property F4806B1_C2_L10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C2_L10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L10' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.F4806B1_C2_L10Column) = value
            End Set
        End Property
        Public Property F4806B1_C3_L10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C3_L10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C3_L10' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.F4806B1_C3_L10Column) = value
            End Set
        End Property
        Public Property F4806B1_C4_L10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C4_L10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C4_L10' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.F4806B1_C4_L10Column) = value
            End Set
        End Property
        Public Property F4806B1_C5_L10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C5_L10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_L10' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.F4806B1_C5_L10Column) = value
            End Set
        End Property
        Public Property F4806B1_C6_L10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C6_L10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L10' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.F4806B1_C6_L10Column) = value
            End Set
        End Property
        Public Property F4806B1_C7_L10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C7_L10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L10' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.F4806B1_C7_L10Column) = value
            End Set
        End Property
        Public Property F4806B1_C1_L10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_L10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L10' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblRptF4806B1.F4806B1_C1_L10Column) = value
            End Set
        End Property
    End Class

    Partial Public Class tblBasicInfoRow
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.EntityIDColumn)
        End Function
        Public Sub SetEntityIDNull()
            Me(Me.tabletblBasicInfo.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyNameColumn)
        End Function
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblBasicInfo.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyIDNumberColumn)
        End Function
        Public Sub SetCompanyIDNumberNull()
            Me(Me.tabletblBasicInfo.CompanyIDNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalAddress1Column)
        End Function
        Public Sub SetCompanyPostalAddress1Null()
            Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalAddress2Column)
        End Function
        Public Sub SetCompanyPostalAddress2Null()
            Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalCityColumn)
        End Function
        Public Sub SetCompanyPostalCityNull()
            Me(Me.tabletblBasicInfo.CompanyPostalCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalStateColumn)
        End Function
        Public Sub SetCompanyPostalStateNull()
            Me(Me.tabletblBasicInfo.CompanyPostalStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalZipColumn)
        End Function
        Public Sub SetCompanyPostalZipNull()
            Me(Me.tabletblBasicInfo.CompanyPostalZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhysicalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column)
        End Function
        Public Sub SetCompanyPhysicalAddress1Null()
            Me(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhysicalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column)
        End Function
        Public Sub SetCompanyPhysicalAddress2Null()
            Me(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalCityColumn)
        End Function
        Public Sub SetCompanyPhysicalCityNull()
            Me(Me.tabletblBasicInfo.CompanyPhysicalCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhysicalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalStateColumn)
        End Function
        Public Sub SetCompanyPhysicalStateNull()
            Me(Me.tabletblBasicInfo.CompanyPhysicalStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhysicalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalZipColumn)
        End Function
        Public Sub SetCompanyPhysicalZipNull()
            Me(Me.tabletblBasicInfo.CompanyPhysicalZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyTypeofBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn)
        End Function
        Public Sub SetCompanyTypeofBusinessNull()
            Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhoneColumn)
        End Function
        Public Sub SetCompanyPhoneNull()
            Me(Me.tabletblBasicInfo.CompanyPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyTaxYearColumn)
        End Function
        Public Sub SetCompanyTaxYearNull()
            Me(Me.tabletblBasicInfo.CompanyTaxYearColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyBankAcctColumn)
        End Function
        Public Sub SetCompanyBankAcctNull()
            Me(Me.tabletblBasicInfo.CompanyBankAcctColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactPersonColumn)
        End Function
        Public Sub SetContactPersonNull()
            Me(Me.tabletblBasicInfo.ContactPersonColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactPhoneColumn)
        End Function
        Public Sub SetContactPhoneNull()
            Me(Me.tabletblBasicInfo.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCreatedByNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CreatedByColumn)
        End Function
        Public Sub SetCreatedByNull()
            Me(Me.tabletblBasicInfo.CreatedByColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCreatedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CreatedDateTimeColumn)
        End Function
        Public Sub SetCreatedDateTimeNull()
            Me(Me.tabletblBasicInfo.CreatedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactEmailColumn)
        End Function
        Public Sub SetContactEmailNull()
            Me(Me.tabletblBasicInfo.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPINColumn)
        End Function
        Public Sub SetCompanyPINNull()
            Me(Me.tabletblBasicInfo.CompanyPINColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyMuninIDNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyMuninIDColumn)
        End Function
        Public Sub SetCompanyMuninIDNull()
            Me(Me.tabletblBasicInfo.CompanyMuninIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn)
        End Function
        Public Sub SetCompanyIndustrialCodeNull()
            Me(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class tblF4806XcEFDataTable
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
            Me.TableName = table.TableName
        End Sub
    End Class

    Partial Public Class tblF4806XAllDataTable
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
            Me.TableName = table.TableName
        End Sub
    End Class

    Partial Public Class tblF4806XcAllDataTable
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
            Me.TableName = table.TableName
        End Sub
    End Class

    Partial Public Class tblF4806BEFDateDataTable
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
            Me.TableName = table.TableName
        End Sub
    End Class

    Partial Public Class tblF4806BCEFDateDataTable
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
            Me.TableName = table.TableName
        End Sub
    End Class

End Class
