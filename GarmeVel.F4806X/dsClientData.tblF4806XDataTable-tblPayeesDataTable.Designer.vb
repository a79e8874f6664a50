Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF4806XDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806XRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblF4806XRow( _
                    ByVal EntityID As Integer,  _
                    ByVal F4806XType As String,  _
                    ByVal PayeeID As Integer,  _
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
                    ByVal BanckAccountID As Integer,  _
                    ByVal ControlNumber As String,  _
                    ByVal EFiled As Boolean,  _
                    ByVal EfiledDate As Date,  _
                    ByVal F4806XAmended As Boolean,  _
                    ByVal F4806XDuplicate As Boolean,  _
                    ByVal ImportID As Integer,  _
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
                    ByVal F4806With11 As Decimal,  _
                    ByVal BankAnswer As Boolean) As tblF4806XRow
            Dim rowtblF4806XRow As tblF4806XRow = CType(Me.NewRow,tblF4806XRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EntityID, F4806XType, PayeeID, F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806Paid10, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, F4806With10, BanckAccountID, ControlNumber, EFiled, EfiledDate, F4806XAmended, F4806XDuplicate, ImportID, AmendedDate, F4806DLine8A, F4806DLine8B, F4806DLine8C, F4806DLine8D, F4806DLine9A, F4806DLine9B, F4806DLine9C, F4806DLine9D, F4806Paid11, F4806With11, BankAnswer}
            rowtblF4806XRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF4806XRow)
            Return rowtblF4806XRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByF4806XID(ByVal F4806XID As Integer) As tblF4806XRow
            Return CType(Me.Rows.Find(New Object() {F4806XID}),tblF4806XRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806XDataTable = CType(MyBase.Clone,tblF4806XDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806XDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnF4806XID = MyBase.Columns("F4806XID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnF4806XType = MyBase.Columns("F4806XType")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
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
            Me.columnBanckAccountID = MyBase.Columns("BanckAccountID")
            Me.columnControlNumber = MyBase.Columns("ControlNumber")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnF4806XAmended = MyBase.Columns("F4806XAmended")
            Me.columnF4806XDuplicate = MyBase.Columns("F4806XDuplicate")
            Me.columnImportID = MyBase.Columns("ImportID")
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
            Me.columnBankAnswer = MyBase.Columns("BankAnswer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnF4806XID = New Global.System.Data.DataColumn("F4806XID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806XID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnF4806XType = New Global.System.Data.DataColumn("F4806XType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806XType)
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
            Me.columnF4806Paid01 = New Global.System.Data.DataColumn("F4806Paid01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid01)
            Me.columnF4806Paid02 = New Global.System.Data.DataColumn("F4806Paid02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid02)
            Me.columnF4806Paid03 = New Global.System.Data.DataColumn("F4806Paid03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid03)
            Me.columnF4806Paid04 = New Global.System.Data.DataColumn("F4806Paid04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid04)
            Me.columnF4806Paid05 = New Global.System.Data.DataColumn("F4806Paid05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid05)
            Me.columnF4806Paid06 = New Global.System.Data.DataColumn("F4806Paid06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid06)
            Me.columnF4806Paid07 = New Global.System.Data.DataColumn("F4806Paid07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid07)
            Me.columnF4806Paid08 = New Global.System.Data.DataColumn("F4806Paid08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid08)
            Me.columnF4806Paid09 = New Global.System.Data.DataColumn("F4806Paid09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid09)
            Me.columnF4806Paid10 = New Global.System.Data.DataColumn("F4806Paid10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid10)
            Me.columnF4806With01 = New Global.System.Data.DataColumn("F4806With01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With01)
            Me.columnF4806With02 = New Global.System.Data.DataColumn("F4806With02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With02)
            Me.columnF4806With03 = New Global.System.Data.DataColumn("F4806With03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With03)
            Me.columnF4806With04 = New Global.System.Data.DataColumn("F4806With04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With04)
            Me.columnF4806With05 = New Global.System.Data.DataColumn("F4806With05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With05)
            Me.columnF4806With06 = New Global.System.Data.DataColumn("F4806With06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With06)
            Me.columnF4806With07 = New Global.System.Data.DataColumn("F4806With07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With07)
            Me.columnF4806With08 = New Global.System.Data.DataColumn("F4806With08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With08)
            Me.columnF4806With09 = New Global.System.Data.DataColumn("F4806With09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With09)
            Me.columnF4806With10 = New Global.System.Data.DataColumn("F4806With10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With10)
            Me.columnBanckAccountID = New Global.System.Data.DataColumn("BanckAccountID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanckAccountID)
            Me.columnControlNumber = New Global.System.Data.DataColumn("ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNumber)
            Me.columnEFiled = New Global.System.Data.DataColumn("EFiled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFiled)
            Me.columnEfiledDate = New Global.System.Data.DataColumn("EfiledDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledDate)
            Me.columnF4806XAmended = New Global.System.Data.DataColumn("F4806XAmended", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806XAmended)
            Me.columnF4806XDuplicate = New Global.System.Data.DataColumn("F4806XDuplicate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806XDuplicate)
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnAmendedDate = New Global.System.Data.DataColumn("AmendedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDate)
            Me.columnF4806DLine8A = New Global.System.Data.DataColumn("F4806DLine8A", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine8A)
            Me.columnF4806DLine8B = New Global.System.Data.DataColumn("F4806DLine8B", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine8B)
            Me.columnF4806DLine8C = New Global.System.Data.DataColumn("F4806DLine8C", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine8C)
            Me.columnF4806DLine8D = New Global.System.Data.DataColumn("F4806DLine8D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine8D)
            Me.columnF4806DLine9A = New Global.System.Data.DataColumn("F4806DLine9A", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine9A)
            Me.columnF4806DLine9B = New Global.System.Data.DataColumn("F4806DLine9B", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine9B)
            Me.columnF4806DLine9C = New Global.System.Data.DataColumn("F4806DLine9C", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine9C)
            Me.columnF4806DLine9D = New Global.System.Data.DataColumn("F4806DLine9D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806DLine9D)
            Me.columnF4806Paid11 = New Global.System.Data.DataColumn("F4806Paid11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid11)
            Me.columnF4806With11 = New Global.System.Data.DataColumn("F4806With11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With11)
            Me.columnBankAnswer = New Global.System.Data.DataColumn("BankAnswer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAnswer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnF4806XID}, true))
            Me.columnF4806XID.AutoIncrement = true
            Me.columnF4806XID.AutoIncrementSeed = -1
            Me.columnF4806XID.AutoIncrementStep = -1
            Me.columnF4806XID.AllowDBNull = false
            Me.columnF4806XID.Unique = true
            Me.columnEntityID.DefaultValue = CType(0,Integer)
            Me.columnF4806XType.MaxLength = 4
            Me.columnPayeeID.DefaultValue = CType(0,Integer)
            Me.columnF4806Paid01.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid02.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid03.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid04.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid05.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid06.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid07.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid08.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid09.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid10.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With01.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With02.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With03.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With04.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With05.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With06.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With07.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With08.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With09.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With10.DefaultValue = CType(0D,Decimal)
            Me.columnBanckAccountID.DefaultValue = CType(0,Integer)
            Me.columnControlNumber.MaxLength = 10
            Me.columnEFiled.DefaultValue = CType(false,Boolean)
            Me.columnF4806XAmended.DefaultValue = CType(false,Boolean)
            Me.columnF4806XDuplicate.DefaultValue = CType(false,Boolean)
            Me.columnImportID.DefaultValue = CType(0,Integer)
            Me.columnAmendedDate.MaxLength = 10
            Me.columnF4806DLine8A.DefaultValue = CType(false,Boolean)
            Me.columnF4806DLine8B.DefaultValue = CType(false,Boolean)
            Me.columnF4806DLine8C.DefaultValue = CType(false,Boolean)
            Me.columnF4806DLine8D.DefaultValue = CType(false,Boolean)
            Me.columnF4806DLine9A.DefaultValue = CType(false,Boolean)
            Me.columnF4806DLine9B.DefaultValue = CType(false,Boolean)
            Me.columnF4806DLine9C.DefaultValue = CType(false,Boolean)
            Me.columnF4806DLine9D.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid11.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With11.DefaultValue = CType(0D,Decimal)
            Me.columnBankAnswer.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblF4806XRow() As tblF4806XRow
            Return CType(Me.NewRow,tblF4806XRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806XRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806XRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblF4806XRowChangedEvent) Is Nothing) Then
                RaiseEvent tblF4806XRowChanged(Me, New tblF4806XRowChangeEvent(CType(e.Row,tblF4806XRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblF4806XRowChangingEvent) Is Nothing) Then
                RaiseEvent tblF4806XRowChanging(Me, New tblF4806XRowChangeEvent(CType(e.Row,tblF4806XRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblF4806XRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblF4806XRowDeleted(Me, New tblF4806XRowChangeEvent(CType(e.Row,tblF4806XRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblF4806XRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblF4806XRowDeleting(Me, New tblF4806XRowChangeEvent(CType(e.Row,tblF4806XRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblF4806XRow(ByVal row As tblF4806XRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClientData = New dsClientData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblF4806XDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblPayeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayeesRow)
        
        Private columnPayeeID As Global.System.Data.DataColumn
        
        Private columnEntityID As Global.System.Data.DataColumn
        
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
        
        Private columnImportID As Global.System.Data.DataColumn
        
        Private columnCreatedDateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPayees"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayeesRowChanging As tblPayeesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayeesRowChanged As tblPayeesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayeesRowDeleting As tblPayeesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayeesRowDeleted As tblPayeesRowChangeEventHandler
        
    End Class
    
End Class
