Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF4807D_NoCorrDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4807D_NoCorrRow)
        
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
        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4807D_NoCorrRow
            Get
                Return CType(Me.Rows(index),tblF4807D_NoCorrRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblF4807D_NoCorrRow(ByVal row As tblF4807D_NoCorrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblF4807D_NoCorrRow( _
                    ByVal Name As String,  _
                    ByVal SocialSecurityNo As String,  _
                    ByVal PayeeAddress1 As String,  _
                    ByVal PayeeAddress2 As String,  _
                    ByVal PayeeCity As String,  _
                    ByVal PayeeState As String,  _
                    ByVal PayeeZip As String,  _
                    ByVal TypeOfBusiness As Integer,  _
                    ByVal EntityID As Integer,  _
                    ByVal PayeeID As Integer,  _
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
                    ByVal Selected As Boolean,  _
                    ByVal Expr1 As Integer) As tblF4807D_NoCorrRow
            Dim rowtblF4807D_NoCorrRow As tblF4807D_NoCorrRow = CType(Me.NewRow,tblF4807D_NoCorrRow)
            Dim columnValuesArray() As Object = New Object() {Name, SocialSecurityNo, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness, Nothing, EntityID, PayeeID, CustomerNo, Line01Acc, Line01Tot, Line01Int, Line02Acc, Line02Tot, Line02Int, Line03Acc, Line03Tot, Line03Int, Line04Acc, Line04Tot, Line04Int, Line05Acc, Line05Tot, Line05Int, Line06Acc, Line06Tot, Line06Int, Line07Acc, Line07Tot, Line07Int, Line08Acc, Line08Tot, Line08Int, Line09Acc, Line09Tot, Line09Int, Line10Acc, Line10Tot, Line10Int, ControlNo, EFiled, EfiledDate, AmendedDate, Selected, Expr1}
            rowtblF4807D_NoCorrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF4807D_NoCorrRow)
            Return rowtblF4807D_NoCorrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4807D_NoCorrDataTable = CType(MyBase.Clone,tblF4807D_NoCorrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4807D_NoCorrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZip = MyBase.Columns("PayeeZip")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnF4807DID = MyBase.Columns("F4807DID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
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
            Me.columnSelected = MyBase.Columns("Selected")
            Me.columnExpr1 = MyBase.Columns("Expr1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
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
            Me.columnF4807DID = New Global.System.Data.DataColumn("F4807DID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807DID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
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
            Me.columnSelected = New Global.System.Data.DataColumn("Selected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelected)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnName.MaxLength = 50
            Me.columnSocialSecurityNo.MaxLength = 12
            Me.columnPayeeAddress1.MaxLength = 50
            Me.columnPayeeAddress2.DefaultValue = CType("",String)
            Me.columnPayeeAddress2.MaxLength = 50
            Me.columnPayeeCity.MaxLength = 30
            Me.columnPayeeState.MaxLength = 2
            Me.columnPayeeZip.MaxLength = 9
            Me.columnF4807DID.AutoIncrement = true
            Me.columnF4807DID.AutoIncrementSeed = -1
            Me.columnF4807DID.AutoIncrementStep = -1
            Me.columnCustomerNo.DefaultValue = CType("",String)
            Me.columnCustomerNo.MaxLength = 20
            Me.columnLine01Acc.DefaultValue = CType("",String)
            Me.columnLine01Acc.MaxLength = 20
            Me.columnLine02Acc.DefaultValue = CType("",String)
            Me.columnLine02Acc.MaxLength = 20
            Me.columnLine03Acc.DefaultValue = CType("",String)
            Me.columnLine03Acc.MaxLength = 20
            Me.columnLine04Acc.DefaultValue = CType("",String)
            Me.columnLine04Acc.MaxLength = 20
            Me.columnLine05Acc.DefaultValue = CType("",String)
            Me.columnLine05Acc.MaxLength = 20
            Me.columnLine06Acc.DefaultValue = CType("",String)
            Me.columnLine06Acc.MaxLength = 20
            Me.columnLine07Acc.DefaultValue = CType("",String)
            Me.columnLine07Acc.MaxLength = 20
            Me.columnLine08Acc.DefaultValue = CType("",String)
            Me.columnLine08Acc.MaxLength = 20
            Me.columnLine09Acc.DefaultValue = CType("",String)
            Me.columnLine09Acc.MaxLength = 20
            Me.columnLine10Acc.DefaultValue = CType("",String)
            Me.columnLine10Acc.MaxLength = 20
            Me.columnControlNo.DefaultValue = CType("",String)
            Me.columnControlNo.MaxLength = 255
            Me.columnAmendedDate.MaxLength = 10
            Me.columnSelected.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblF4807D_NoCorrRow() As tblF4807D_NoCorrRow
            Return CType(Me.NewRow,tblF4807D_NoCorrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4807D_NoCorrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4807D_NoCorrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4807D_NoCorrRowChanged(Me, New tblF4807D_NoCorrRowChangeEvent(CType(e.Row,tblF4807D_NoCorrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4807D_NoCorrRowChanging(Me, New tblF4807D_NoCorrRowChangeEvent(CType(e.Row,tblF4807D_NoCorrRow), e.Action))
        End Sub
        
    End Class
    
End Class
