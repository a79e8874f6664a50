Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF48030DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF48030Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EntityID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F48030_C1_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F48030_C2_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F48030_C3_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F48030_C4_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F48030_C5_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F48030_C6_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L11
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF48030Row
            Get
                Return CType(Me.Rows(index),tblF48030Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF48030RowChanging As tblF48030RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF48030RowChanged As tblF48030RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF48030RowDeleting As tblF48030RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF48030RowDeleted As tblF48030RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblF48030Row(ByVal row As tblF48030Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblF48030Row( _
                    ByVal EntityID As Short,  _
                    ByVal F48030_C1_L01 As Decimal,  _
                    ByVal F48030_C1_L02 As Decimal,  _
                    ByVal F48030_C1_L03 As Decimal,  _
                    ByVal F48030_C1_L04 As Decimal,  _
                    ByVal F48030_C1_L05 As Decimal,  _
                    ByVal F48030_C1_L06 As Decimal,  _
                    ByVal F48030_C1_L07 As Decimal,  _
                    ByVal F48030_C1_L08 As Decimal,  _
                    ByVal F48030_C1_L09 As Decimal,  _
                    ByVal F48030_C1_L10 As Decimal,  _
                    ByVal F48030_C1_Total As Decimal,  _
                    ByVal F48030_C2_L01 As Decimal,  _
                    ByVal F48030_C2_L02 As Decimal,  _
                    ByVal F48030_C2_L03 As Decimal,  _
                    ByVal F48030_C2_L04 As Decimal,  _
                    ByVal F48030_C2_L05 As Decimal,  _
                    ByVal F48030_C2_L06 As Decimal,  _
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
                    ByVal F48030_C4_L08 As Decimal,  _
                    ByVal F48030_C4_L09 As Decimal,  _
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
                    ByVal SameAsPostal As Boolean,  _
                    ByVal F48030_C3_L06 As Decimal,  _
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
                    ByVal F48030TypeOfIndustry As String,  _
                    ByVal EFiled As Boolean,  _
                    ByVal EfiledDate As Date,  _
                    ByVal ChangeOfAddress As Integer,  _
                    ByVal Amended As Boolean,  _
                    ByVal AmendedDate As String,  _
                    ByVal EntityID1 As Integer,  _
                    ByVal F48030_C1_L11 As Decimal,  _
                    ByVal F48030_C2_L11 As Decimal,  _
                    ByVal F48030_C3_L11 As Decimal,  _
                    ByVal F48030_C4_L11 As Decimal,  _
                    ByVal F48030_C5_L11 As Decimal,  _
                    ByVal F48030_C6_L11 As Decimal,  _
                    ByVal F48030_C7_L11 As Decimal) As tblF48030Row
            Dim rowtblF48030Row As tblF48030Row = CType(Me.NewRow,tblF48030Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, EntityID, F48030_C1_L01, F48030_C1_L02, F48030_C1_L03, F48030_C1_L04, F48030_C1_L05, F48030_C1_L06, F48030_C1_L07, F48030_C1_L08, F48030_C1_L09, F48030_C1_L10, F48030_C1_Total, F48030_C2_L01, F48030_C2_L02, F48030_C2_L03, F48030_C2_L04, F48030_C2_L05, F48030_C2_L06, F48030_C2_L07, F48030_C2_L08, F48030_C2_L09, F48030_C2_L10, F48030_C2_Total, F48030_C3_L01, F48030_C3_L02, F48030_C3_L03, F48030_C3_L04, F48030_C3_L05, F48030_C3_L07, F48030_C3_L08, F48030_C3_L09, F48030_C3_L10, F48030_C4_L01, F48030_C4_L02, F48030_C4_L03, F48030_C4_L04, F48030_C4_L05, F48030_C4_L06, F48030_C4_L07, F48030_C4_L08, F48030_C4_L09, F48030_C4_L10, F48030_C5_L01, F48030_C5_L02, F48030_C5_L03, F48030_C5_L04, F48030_C5_L05, F48030_C5_L06, F48030_C5_L07, F48030_C5_L08, F48030_C5_L09, F48030_C5_L10, F48030_C5_Total, F48030_C6_L01, F48030_C6_L02, F48030_C6_L03, F48030_C6_L04, F48030_C6_L05, F48030_C6_L06, F48030_C6_L07, F48030_C6_L08, F48030_C6_L09, F48030_C6_L10, F48030_C7_L01, F48030_C7_L02, F48030_C7_L03, F48030_C7_L04, F48030_C7_L05, F48030_C7_L06, F48030_C7_L07, F48030_C7_L08, F48030_C7_L09, F48030_C7_L10, SameAsPostal, F48030_C3_L06, TaxPaid01, TaxPaid02, TaxPaid03, TaxPaid04, TaxPaid05, TaxPaid06, TaxPaid07, TaxPaid08, TaxPaid09, TaxPaid10, TaxPaid11, TaxPaid12, TaxPaidTotal, TaxWith01, TaxWith02, TaxWith03, TaxWith04, TaxWith05, TaxWith06, TaxWith07, TaxWith08, TaxWith09, TaxWith10, TaxWith11, TaxWith12, TaxWithTotal, TaxDep01, TaxDep02, TaxDep03, TaxDep04, TaxDep05, TaxDep06, TaxDep07, TaxDep08, TaxDep09, TaxDep10, TaxDep11, TaxDep12, TaxDepTotal, Diff01, Diff02, Diff03, Diff04, Diff05, Diff06, Diff07, Diff08, Diff09, Diff10, Diff11, Diff12, DiffTotal, AmountToPaid, CreditForward, F48030TypeOfIndustry, EFiled, EfiledDate, ChangeOfAddress, Amended, AmendedDate, EntityID1, F48030_C1_L11, F48030_C2_L11, F48030_C3_L11, F48030_C4_L11, F48030_C5_L11, F48030_C6_L11, F48030_C7_L11}
            rowtblF48030Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF48030Row)
            Return rowtblF48030Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByF48030ID(ByVal F48030ID As Integer) As tblF48030Row
            Return CType(Me.Rows.Find(New Object() {F48030ID}),tblF48030Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF48030DataTable = CType(MyBase.Clone,tblF48030DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF48030DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnF48030ID = MyBase.Columns("F48030ID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnF48030_C1_L01 = MyBase.Columns("F48030_C1_L01")
            Me.columnF48030_C1_L02 = MyBase.Columns("F48030_C1_L02")
            Me.columnF48030_C1_L03 = MyBase.Columns("F48030_C1_L03")
            Me.columnF48030_C1_L04 = MyBase.Columns("F48030_C1_L04")
            Me.columnF48030_C1_L05 = MyBase.Columns("F48030_C1_L05")
            Me.columnF48030_C1_L06 = MyBase.Columns("F48030_C1_L06")
            Me.columnF48030_C1_L07 = MyBase.Columns("F48030_C1_L07")
            Me.columnF48030_C1_L08 = MyBase.Columns("F48030_C1_L08")
            Me.columnF48030_C1_L09 = MyBase.Columns("F48030_C1_L09")
            Me.columnF48030_C1_L10 = MyBase.Columns("F48030_C1_L10")
            Me.columnF48030_C1_Total = MyBase.Columns("F48030_C1_Total")
            Me.columnF48030_C2_L01 = MyBase.Columns("F48030_C2_L01")
            Me.columnF48030_C2_L02 = MyBase.Columns("F48030_C2_L02")
            Me.columnF48030_C2_L03 = MyBase.Columns("F48030_C2_L03")
            Me.columnF48030_C2_L04 = MyBase.Columns("F48030_C2_L04")
            Me.columnF48030_C2_L05 = MyBase.Columns("F48030_C2_L05")
            Me.columnF48030_C2_L06 = MyBase.Columns("F48030_C2_L06")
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
            Me.columnF48030_C4_L08 = MyBase.Columns("F48030_C4_L08")
            Me.columnF48030_C4_L09 = MyBase.Columns("F48030_C4_L09")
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
            Me.columnSameAsPostal = MyBase.Columns("SameAsPostal")
            Me.columnF48030_C3_L06 = MyBase.Columns("F48030_C3_L06")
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
            Me.columnF48030TypeOfIndustry = MyBase.Columns("F48030TypeOfIndustry")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnChangeOfAddress = MyBase.Columns("ChangeOfAddress")
            Me.columnAmended = MyBase.Columns("Amended")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
            Me.columnEntityID1 = MyBase.Columns("EntityID1")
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
