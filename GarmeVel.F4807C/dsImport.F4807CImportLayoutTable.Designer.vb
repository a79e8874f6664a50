Option Strict Off
Option Explicit On

Partial Public Class dsImport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class F4807CImportLayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of F4807CImportLayoutRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DistributionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistributionCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As F4807CImportLayoutRow
            Get
                Return CType(Me.Rows(index),F4807CImportLayoutRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddF4807CImportLayoutRow(ByVal row As F4807CImportLayoutRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddF4807CImportLayoutRow( _
                    ByVal TypeOfWithhlding As String,  _
                    ByVal TypeOfBusiness As String,  _
                    ByVal SocialSecurityNo As String,  _
                    ByVal PayeeCode As String,  _
                    ByVal Name As String,  _
                    ByVal PayeeAddress1 As String,  _
                    ByVal PayeeAddress2 As String,  _
                    ByVal PayeeCity As String,  _
                    ByVal PayeeState As String,  _
                    ByVal PayeeZipCode As String,  _
                    ByVal BankAccountNumber As String,  _
                    ByVal TypeOfFormDist As String,  _
                    ByVal TypeOfPlan As String,  _
                    ByVal Paid1 As String,  _
                    ByVal Paid2 As String,  _
                    ByVal Paid3 As String,  _
                    ByVal Paid4 As String,  _
                    ByVal Paid5 As String,  _
                    ByVal Paid6 As String,  _
                    ByVal Paid7 As String,  _
                    ByVal Paid8 As String,  _
                    ByVal Paid9 As String,  _
                    ByVal Paid10 As String,  _
                    ByVal Paid11 As String,  _
                    ByVal Paid12 As String,  _
                    ByVal Paid13 As String,  _
                    ByVal Paid14 As String,  _
                    ByVal Paid15A As String,  _
                    ByVal Paid15B As String,  _
                    ByVal Paid15C As String,  _
                    ByVal Paid15D As String,  _
                    ByVal DistributionCode As String) As F4807CImportLayoutRow
            Dim rowF4807CImportLayoutRow As F4807CImportLayoutRow = CType(Me.NewRow,F4807CImportLayoutRow)
            Dim columnValuesArray() As Object = New Object() {TypeOfWithhlding, TypeOfBusiness, SocialSecurityNo, PayeeCode, Name, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZipCode, BankAccountNumber, TypeOfFormDist, TypeOfPlan, Paid1, Paid2, Paid3, Paid4, Paid5, Paid6, Paid7, Paid8, Paid9, Paid10, Paid11, Paid12, Paid13, Paid14, Paid15A, Paid15B, Paid15C, Paid15D, DistributionCode}
            rowF4807CImportLayoutRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowF4807CImportLayoutRow)
            Return rowF4807CImportLayoutRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As F4807CImportLayoutDataTable = CType(MyBase.Clone,F4807CImportLayoutDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New F4807CImportLayoutDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTypeOfWithhlding = MyBase.Columns("TypeOfWithhlding")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnName = MyBase.Columns("Name")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZipCode = MyBase.Columns("PayeeZipCode")
            Me.columnBankAccountNumber = MyBase.Columns("BankAccountNumber")
            Me.columnTypeOfFormDist = MyBase.Columns("TypeOfFormDist")
            Me.columnTypeOfPlan = MyBase.Columns("TypeOfPlan")
            Me.columnPaid1 = MyBase.Columns("Paid1")
            Me.columnPaid2 = MyBase.Columns("Paid2")
            Me.columnPaid3 = MyBase.Columns("Paid3")
            Me.columnPaid4 = MyBase.Columns("Paid4")
            Me.columnPaid5 = MyBase.Columns("Paid5")
            Me.columnPaid6 = MyBase.Columns("Paid6")
            Me.columnPaid7 = MyBase.Columns("Paid7")
            Me.columnPaid8 = MyBase.Columns("Paid8")
            Me.columnPaid9 = MyBase.Columns("Paid9")
            Me.columnPaid10 = MyBase.Columns("Paid10")
            Me.columnPaid11 = MyBase.Columns("Paid11")
            Me.columnPaid12 = MyBase.Columns("Paid12")
            Me.columnPaid13 = MyBase.Columns("Paid13")
            Me.columnPaid14 = MyBase.Columns("Paid14")
            Me.columnPaid15A = MyBase.Columns("Paid15A")
            Me.columnPaid15B = MyBase.Columns("Paid15B")
            Me.columnPaid15C = MyBase.Columns("Paid15C")
            Me.columnPaid15D = MyBase.Columns("Paid15D")
            Me.columnDistributionCode = MyBase.Columns("DistributionCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTypeOfWithhlding = New Global.System.Data.DataColumn("TypeOfWithhlding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfWithhlding)
            Me.columnTypeOfBusiness = New Global.System.Data.DataColumn("TypeOfBusiness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusiness)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnPayeeCode = New Global.System.Data.DataColumn("PayeeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnPayeeAddress1 = New Global.System.Data.DataColumn("PayeeAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1)
            Me.columnPayeeAddress2 = New Global.System.Data.DataColumn("PayeeAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress2)
            Me.columnPayeeCity = New Global.System.Data.DataColumn("PayeeCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCity)
            Me.columnPayeeState = New Global.System.Data.DataColumn("PayeeState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeState)
            Me.columnPayeeZipCode = New Global.System.Data.DataColumn("PayeeZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZipCode)
            Me.columnBankAccountNumber = New Global.System.Data.DataColumn("BankAccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccountNumber)
            Me.columnTypeOfFormDist = New Global.System.Data.DataColumn("TypeOfFormDist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfFormDist)
            Me.columnTypeOfPlan = New Global.System.Data.DataColumn("TypeOfPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfPlan)
            Me.columnPaid1 = New Global.System.Data.DataColumn("Paid1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid1)
            Me.columnPaid2 = New Global.System.Data.DataColumn("Paid2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid2)
            Me.columnPaid3 = New Global.System.Data.DataColumn("Paid3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid3)
            Me.columnPaid4 = New Global.System.Data.DataColumn("Paid4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid4)
            Me.columnPaid5 = New Global.System.Data.DataColumn("Paid5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid5)
            Me.columnPaid6 = New Global.System.Data.DataColumn("Paid6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid6)
            Me.columnPaid7 = New Global.System.Data.DataColumn("Paid7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid7)
            Me.columnPaid8 = New Global.System.Data.DataColumn("Paid8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid8)
            Me.columnPaid9 = New Global.System.Data.DataColumn("Paid9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid9)
            Me.columnPaid10 = New Global.System.Data.DataColumn("Paid10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid10)
            Me.columnPaid11 = New Global.System.Data.DataColumn("Paid11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid11)
            Me.columnPaid12 = New Global.System.Data.DataColumn("Paid12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid12)
            Me.columnPaid13 = New Global.System.Data.DataColumn("Paid13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid13)
            Me.columnPaid14 = New Global.System.Data.DataColumn("Paid14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid14)
            Me.columnPaid15A = New Global.System.Data.DataColumn("Paid15A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15A)
            Me.columnPaid15B = New Global.System.Data.DataColumn("Paid15B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15B)
            Me.columnPaid15C = New Global.System.Data.DataColumn("Paid15C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15C)
            Me.columnPaid15D = New Global.System.Data.DataColumn("Paid15D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15D)
            Me.columnDistributionCode = New Global.System.Data.DataColumn("DistributionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionCode)
            Me.columnTypeOfWithhlding.Caption = "Column1"
            Me.columnTypeOfWithhlding.DefaultValue = CType("C",String)
            Me.columnTypeOfBusiness.Caption = "Column1"
            Me.columnTypeOfBusiness.DefaultValue = CType("0",String)
            Me.columnSocialSecurityNo.Caption = "Column1"
            Me.columnSocialSecurityNo.DefaultValue = CType("''",String)
            Me.columnPayeeCode.Caption = "Column1"
            Me.columnPayeeCode.DefaultValue = CType("''",String)
            Me.columnName.Caption = "Column1"
            Me.columnName.DefaultValue = CType("""""",String)
            Me.columnPayeeAddress1.Caption = "Column1"
            Me.columnPayeeAddress1.DefaultValue = CType("""""",String)
            Me.columnPayeeAddress2.Caption = "Column1"
            Me.columnPayeeAddress2.DefaultValue = CType("""""",String)
            Me.columnPayeeCity.Caption = "Column1"
            Me.columnPayeeCity.DefaultValue = CType("""""",String)
            Me.columnPayeeState.Caption = "Column1"
            Me.columnPayeeState.DefaultValue = CType("""""",String)
            Me.columnPayeeZipCode.Caption = "Column1"
            Me.columnPayeeZipCode.DefaultValue = CType("""""",String)
            Me.columnBankAccountNumber.Caption = "Column1"
            Me.columnBankAccountNumber.DefaultValue = CType("""""",String)
            Me.columnPaid1.Caption = "Column1"
            Me.columnPaid1.DefaultValue = CType("0",String)
            Me.columnPaid2.Caption = "Column1"
            Me.columnPaid2.DefaultValue = CType("0",String)
            Me.columnPaid3.Caption = "Column1"
            Me.columnPaid3.DefaultValue = CType("0",String)
            Me.columnPaid4.Caption = "Column1"
            Me.columnPaid4.DefaultValue = CType("0",String)
            Me.columnPaid5.Caption = "Column1"
            Me.columnPaid5.DefaultValue = CType("0",String)
            Me.columnPaid6.Caption = "Column1"
            Me.columnPaid6.DefaultValue = CType("0",String)
            Me.columnPaid7.Caption = "Column1"
            Me.columnPaid7.DefaultValue = CType("0",String)
            Me.columnPaid8.Caption = "Column1"
            Me.columnPaid8.DefaultValue = CType("0",String)
            Me.columnPaid9.Caption = "Column1"
            Me.columnPaid9.DefaultValue = CType("0",String)
            Me.columnPaid10.Caption = "Column1"
            Me.columnPaid10.DefaultValue = CType("0",String)
            Me.columnPaid11.Caption = "Column1"
            Me.columnPaid11.DefaultValue = CType("0",String)
            Me.columnPaid12.Caption = "Column1"
            Me.columnPaid12.DefaultValue = CType("0",String)
            Me.columnPaid13.Caption = "Column1"
            Me.columnPaid13.DefaultValue = CType("0",String)
            Me.columnPaid14.Caption = "Column1"
            Me.columnPaid14.DefaultValue = CType("0",String)
            Me.columnPaid15A.Caption = "Column1"
            Me.columnPaid15A.DefaultValue = CType("0",String)
            Me.columnPaid15B.Caption = "Column1"
            Me.columnPaid15B.DefaultValue = CType("0",String)
            Me.columnPaid15C.Caption = "Column1"
            Me.columnPaid15C.DefaultValue = CType("0",String)
            Me.columnPaid15D.Caption = "Column1"
            Me.columnPaid15D.DefaultValue = CType("0",String)
            Me.columnDistributionCode.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewF4807CImportLayoutRow() As F4807CImportLayoutRow
            Return CType(Me.NewRow,F4807CImportLayoutRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New F4807CImportLayoutRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(F4807CImportLayoutRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.F4807CImportLayoutRowChangedEvent) Is Nothing) Then
                RaiseEvent F4807CImportLayoutRowChanged(Me, New F4807CImportLayoutRowChangeEvent(CType(e.Row,F4807CImportLayoutRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.F4807CImportLayoutRowChangingEvent) Is Nothing) Then
                RaiseEvent F4807CImportLayoutRowChanging(Me, New F4807CImportLayoutRowChangeEvent(CType(e.Row,F4807CImportLayoutRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.F4807CImportLayoutRowDeletedEvent) Is Nothing) Then
                RaiseEvent F4807CImportLayoutRowDeleted(Me, New F4807CImportLayoutRowChangeEvent(CType(e.Row,F4807CImportLayoutRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.F4807CImportLayoutRowDeletingEvent) Is Nothing) Then
                RaiseEvent F4807CImportLayoutRowDeleting(Me, New F4807CImportLayoutRowChangeEvent(CType(e.Row,F4807CImportLayoutRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveF4807CImportLayoutRow(ByVal row As F4807CImportLayoutRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsImport = New dsImport()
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
            attribute2.FixedValue = "F4807CImportLayoutDataTable"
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
        
        Private Sub F4807CImportLayoutDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.Paid15BColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblImportLogRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblImportLog As tblImportLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblImportLog = CType(Me.Table,tblImportLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportID() As Integer
            Get
                Return CType(Me(Me.tabletblImportLog.ImportIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblImportLog.ImportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblImportLog.ImportTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportType' in table 'tblImportLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportLog.ImportTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblImportLog.ImportCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportCount' in table 'tblImportLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportLog.ImportCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblImportLog.ImportDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportDateTime' in table 'tblImportLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportLog.ImportDateTimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
