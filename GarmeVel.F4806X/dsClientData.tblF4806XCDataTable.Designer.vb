Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF4806XCDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806XCRow)
        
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
        Public ReadOnly Property EFiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiledDate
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
        Public ReadOnly Property F4806Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid11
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806XCRow
            Get
                Return CType(Me.Rows(index),tblF4806XCRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblF4806XCRow(ByVal row As tblF4806XCRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblF4806XCRow( _
                    ByVal F4806XID As Integer,  _
                    ByVal F4806XType As String,  _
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
                    ByVal ControlNumber As String,  _
                    ByVal EFiled As Boolean,  _
                    ByVal EFiledDate As Date,  _
                    ByVal AmendedDate As String,  _
                    ByVal F4806DLine8A As Boolean,  _
                    ByVal F4806DLine8B As Boolean,  _
                    ByVal F4806DLine8C As Boolean,  _
                    ByVal F4806DLine8D As Boolean,  _
                    ByVal F4806DLine9A As Boolean,  _
                    ByVal F4806DLine9B As Boolean,  _
                    ByVal F4806DLine9C As Boolean,  _
                    ByVal F4806DLine9D As Boolean,  _
                    ByVal F4806Paid11 As Decimal,  _
                    ByVal F4806With11 As Decimal) As tblF4806XCRow
            Dim rowtblF4806XCRow As tblF4806XCRow = CType(Me.NewRow,tblF4806XCRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, F4806XID, F4806XType, PayeeID, Name, SocialSecurityNo, PayeeCode, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness, BankAcctNumber, F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806Paid10, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, F4806With10, ControlNumber, EFiled, EFiledDate, AmendedDate, F4806DLine8A, F4806DLine8B, F4806DLine8C, F4806DLine8D, F4806DLine9A, F4806DLine9B, F4806DLine9C, F4806DLine9D, F4806Paid11, F4806With11}
            rowtblF4806XCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF4806XCRow)
            Return rowtblF4806XCRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByF4806XcID(ByVal F4806XcID As Integer) As tblF4806XCRow
            Return CType(Me.Rows.Find(New Object() {F4806XcID}),tblF4806XCRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806XCDataTable = CType(MyBase.Clone,tblF4806XCDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806XCDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnF4806XcID = MyBase.Columns("F4806XcID")
            Me.columnF4806XID = MyBase.Columns("F4806XID")
            Me.columnF4806XType = MyBase.Columns("F4806XType")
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
            Me.columnControlNumber = MyBase.Columns("ControlNumber")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEFiledDate = MyBase.Columns("EFiledDate")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
            Me.columnF4806DLine8A = MyBase.Columns("F4806DLine8A")
            Me.columnF4806DLine8B = MyBase.Columns("F4806DLine8B")
            Me.columnF4806DLine8C = MyBase.Columns("F4806DLine8C")
            Me.columnF4806DLine8D = MyBase.Columns("F4806DLine8D")
            Me.columnF4806DLine9A = MyBase.Columns("F4806DLine9A")
            Me.columnF4806DLine9B = MyBase.Columns("F4806DLine9B")
            Me.columnF4806DLine9C = MyBase.Columns("F4806DLine9C")
            Me.columnF4806DLine9D = MyBase.Columns("F4806DLine9D")
            Me.columnF4806Paid11 = MyBase.Columns("F4806Paid11")
            Me.columnF4806With11 = MyBase.Columns("F4806With11")
        End Sub

    End Class

End Class
