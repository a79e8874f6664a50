Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF48030PartIDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF48030PartIRow)
        
        Private columnF48030ID As Global.System.Data.DataColumn
        
        Private columnEntityID As Global.System.Data.DataColumn
        
        Private columnSameAsPostal As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L01 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L02 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L03 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L04 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L05 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L06 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L07 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L08 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L09 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L10 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_Total As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L01 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L03 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L02 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L04 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L05 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L06 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L07 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L08 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L09 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L10 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_Total As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L01 As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L02 As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L03 As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L04 As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L05 As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L06 As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L07 As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L08 As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L09 As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L10 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L01 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L02 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L03 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L04 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L05 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L06 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L07 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L08 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L09 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L10 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L01 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L02 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L03 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L04 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L05 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L06 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L07 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L08 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L09 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L10 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_Total As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L01 As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L02 As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L04 As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L03 As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L05 As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L06 As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L07 As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L08 As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L09 As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L10 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L01 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L02 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L03 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L04 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L05 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L06 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L08 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L07 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L09 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L10 As Global.System.Data.DataColumn
        
        Private columnAmendedDate As Global.System.Data.DataColumn
        
        Private columnEntityID1 As Global.System.Data.DataColumn
        
        Private columnF48030_C1_L11 As Global.System.Data.DataColumn
        
        Private columnF48030_C2_L11 As Global.System.Data.DataColumn
        
        Private columnF48030_C3_L11 As Global.System.Data.DataColumn
        
        Private columnF48030_C4_L11 As Global.System.Data.DataColumn
        
        Private columnF48030_C5_L11 As Global.System.Data.DataColumn
        
        Private columnF48030_C6_L11 As Global.System.Data.DataColumn
        
        Private columnF48030_C7_L11 As Global.System.Data.DataColumn
        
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
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF48030PartIRow
            Get
                Return CType(Me.Rows(index),tblF48030PartIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF48030PartIRowChanging As tblF48030PartIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF48030PartIRowChanged As tblF48030PartIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF48030PartIRowDeleting As tblF48030PartIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF48030PartIRowDeleted As tblF48030PartIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblF48030PartIRow(ByVal row As tblF48030PartIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblF48030PartIRow( _
                    ByVal EntityID As Short,  _
                    ByVal SameAsPostal As Boolean,  _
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
                    ByVal F48030_C2_L03 As Decimal,  _
                    ByVal F48030_C2_L02 As Decimal,  _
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
                    ByVal F48030_C6_L04 As Decimal,  _
                    ByVal F48030_C6_L03 As Decimal,  _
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
                    ByVal F48030_C7_L08 As Decimal,  _
                    ByVal F48030_C7_L07 As Decimal,  _
                    ByVal F48030_C7_L09 As Decimal,  _
                    ByVal F48030_C7_L10 As Decimal,  _
                    ByVal AmendedDate As String,  _
                    ByVal EntityID1 As Integer,  _
                    ByVal F48030_C1_L11 As Decimal,  _
                    ByVal F48030_C2_L11 As Decimal,  _
                    ByVal F48030_C3_L11 As Decimal,  _
                    ByVal F48030_C4_L11 As Decimal,  _
                    ByVal F48030_C5_L11 As Decimal,  _
                    ByVal F48030_C6_L11 As Decimal,  _
                    ByVal F48030_C7_L11 As Decimal) As tblF48030PartIRow
            Dim rowtblF48030PartIRow As tblF48030PartIRow = CType(Me.NewRow,tblF48030PartIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EntityID, SameAsPostal, F48030_C1_L01, F48030_C1_L02, F48030_C1_L03, F48030_C1_L04, F48030_C1_L05, F48030_C1_L06, F48030_C1_L07, F48030_C1_L08, F48030_C1_L09, F48030_C1_L10, F48030_C1_Total, F48030_C2_L01, F48030_C2_L03, F48030_C2_L02, F48030_C2_L04, F48030_C2_L05, F48030_C2_L06, F48030_C2_L07, F48030_C2_L08, F48030_C2_L09, F48030_C2_L10, F48030_C2_Total, F48030_C3_L01, F48030_C3_L02, F48030_C3_L03, F48030_C3_L04, F48030_C3_L05, F48030_C3_L06, F48030_C3_L07, F48030_C3_L08, F48030_C3_L09, F48030_C3_L10, F48030_C4_L01, F48030_C4_L02, F48030_C4_L03, F48030_C4_L04, F48030_C4_L05, F48030_C4_L06, F48030_C4_L07, F48030_C4_L08, F48030_C4_L09, F48030_C4_L10, F48030_C5_L01, F48030_C5_L02, F48030_C5_L03, F48030_C5_L04, F48030_C5_L05, F48030_C5_L06, F48030_C5_L07, F48030_C5_L08, F48030_C5_L09, F48030_C5_L10, F48030_C5_Total, F48030_C6_L01, F48030_C6_L02, F48030_C6_L04, F48030_C6_L03, F48030_C6_L05, F48030_C6_L06, F48030_C6_L07, F48030_C6_L08, F48030_C6_L09, F48030_C6_L10, F48030_C7_L01, F48030_C7_L02, F48030_C7_L03, F48030_C7_L04, F48030_C7_L05, F48030_C7_L06, F48030_C7_L08, F48030_C7_L07, F48030_C7_L09, F48030_C7_L10, AmendedDate, EntityID1, F48030_C1_L11, F48030_C2_L11, F48030_C3_L11, F48030_C4_L11, F48030_C5_L11, F48030_C6_L11, F48030_C7_L11}
            rowtblF48030PartIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF48030PartIRow)
            Return rowtblF48030PartIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByF48030ID(ByVal F48030ID As Integer) As tblF48030PartIRow
            Return CType(Me.Rows.Find(New Object() {F48030ID}),tblF48030PartIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF48030PartIDataTable = CType(MyBase.Clone,tblF48030PartIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF48030PartIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnF48030ID = MyBase.Columns("F48030ID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnSameAsPostal = MyBase.Columns("SameAsPostal")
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
            Me.columnF48030_C2_L03 = MyBase.Columns("F48030_C2_L03")
            Me.columnF48030_C2_L02 = MyBase.Columns("F48030_C2_L02")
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
            Me.columnF48030_C6_L04 = MyBase.Columns("F48030_C6_L04")
            Me.columnF48030_C6_L03 = MyBase.Columns("F48030_C6_L03")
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
            Me.columnF48030_C7_L08 = MyBase.Columns("F48030_C7_L08")
            Me.columnF48030_C7_L07 = MyBase.Columns("F48030_C7_L07")
            Me.columnF48030_C7_L09 = MyBase.Columns("F48030_C7_L09")
            Me.columnF48030_C7_L10 = MyBase.Columns("F48030_C7_L10")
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
