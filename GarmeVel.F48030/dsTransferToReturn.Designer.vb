Option Strict Off
Option Explicit On

Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblF4806XSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806XSummaryRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806XSummaryRow
            Get
                Return CType(Me.Rows(index),tblF4806XSummaryRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF4806XSummaryRowChanging As tblF4806XSummaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF4806XSummaryRowChanged As tblF4806XSummaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF4806XSummaryRowDeleting As tblF4806XSummaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF4806XSummaryRowDeleted As tblF4806XSummaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblF4806XSummaryRow(ByVal row As tblF4806XSummaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblF4806XSummaryRow( _
                    ByVal F4806Paid01 As Decimal,  _
                    ByVal F4806Paid02 As Decimal,  _
                    ByVal F4806Paid03 As Decimal,  _
                    ByVal F4806Paid04 As Decimal,  _
                    ByVal F4806Paid05 As Decimal,  _
                    ByVal F4806Paid06 As Decimal,  _
                    ByVal F4806Paid07 As Decimal,  _
                    ByVal F4806Paid08 As Decimal,  _
                    ByVal F4806Paid09 As Decimal,  _
                    ByVal F4806With01 As Decimal,  _
                    ByVal F4806With02 As Decimal,  _
                    ByVal F4806With03 As Decimal,  _
                    ByVal F4806With04 As Decimal,  _
                    ByVal F4806With05 As Decimal,  _
                    ByVal F4806With06 As Decimal,  _
                    ByVal F4806With07 As Decimal,  _
                    ByVal F4806With08 As Decimal,  _
                    ByVal F4806With09 As Decimal,  _
                    ByVal EntityID As Integer,  _
                    ByVal F4806With10 As Decimal,  _
                    ByVal F4806Paid10 As Decimal,  _
                    ByVal F4806Paid11 As Decimal,  _
                    ByVal F4806With11 As Decimal) As tblF4806XSummaryRow
            Dim rowtblF4806XSummaryRow As tblF4806XSummaryRow = CType(Me.NewRow,tblF4806XSummaryRow)
            Dim columnValuesArray() As Object = New Object() {F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, EntityID, F4806With10, F4806Paid10, F4806Paid11, F4806With11}
            rowtblF4806XSummaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF4806XSummaryRow)
            Return rowtblF4806XSummaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806XSummaryDataTable = CType(MyBase.Clone,tblF4806XSummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806XSummaryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnF4806Paid01 = MyBase.Columns("F4806Paid01")
            Me.columnF4806Paid02 = MyBase.Columns("F4806Paid02")
            Me.columnF4806Paid03 = MyBase.Columns("F4806Paid03")
            Me.columnF4806Paid04 = MyBase.Columns("F4806Paid04")
            Me.columnF4806Paid05 = MyBase.Columns("F4806Paid05")
            Me.columnF4806Paid06 = MyBase.Columns("F4806Paid06")
            Me.columnF4806Paid07 = MyBase.Columns("F4806Paid07")
            Me.columnF4806Paid08 = MyBase.Columns("F4806Paid08")
            Me.columnF4806Paid09 = MyBase.Columns("F4806Paid09")
            Me.columnF4806With01 = MyBase.Columns("F4806With01")
            Me.columnF4806With02 = MyBase.Columns("F4806With02")
            Me.columnF4806With03 = MyBase.Columns("F4806With03")
            Me.columnF4806With04 = MyBase.Columns("F4806With04")
            Me.columnF4806With05 = MyBase.Columns("F4806With05")
            Me.columnF4806With06 = MyBase.Columns("F4806With06")
            Me.columnF4806With07 = MyBase.Columns("F4806With07")
            Me.columnF4806With08 = MyBase.Columns("F4806With08")
            Me.columnF4806With09 = MyBase.Columns("F4806With09")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnF4806With10 = MyBase.Columns("F4806With10")
            Me.columnF4806Paid10 = MyBase.Columns("F4806Paid10")
            Me.columnF4806Paid11 = MyBase.Columns("F4806Paid11")
            Me.columnF4806With11 = MyBase.Columns("F4806With11")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnF4806With10 = New Global.System.Data.DataColumn("F4806With10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With10)
            Me.columnF4806Paid10 = New Global.System.Data.DataColumn("F4806Paid10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid10)
            Me.columnF4806Paid11 = New Global.System.Data.DataColumn("F4806Paid11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid11)
            Me.columnF4806With11 = New Global.System.Data.DataColumn("F4806With11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With11)
            Me.columnF4806Paid01.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid02.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid03.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid04.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid05.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid06.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid07.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid08.DefaultValue = CType(0D,Decimal)
            Me.columnF4806Paid09.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With01.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With02.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With03.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With04.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With05.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With06.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With07.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With08.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With09.DefaultValue = CType(0D,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblF4806XSummaryRow() As tblF4806XSummaryRow
            Return CType(Me.NewRow,tblF4806XSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806XSummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806XSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4806XSummaryRowChanged(Me, New tblF4806XSummaryRowChangeEvent(CType(e.Row,tblF4806XSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4806XSummaryRowChanging(Me, New tblF4806XSummaryRowChangeEvent(CType(e.Row,tblF4806XSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4806XSummaryRowDeleted(Me, New tblF4806XSummaryRowChangeEvent(CType(e.Row,tblF4806XSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4806XSummaryRowDeleting(Me, New tblF4806XSummaryRowChangeEvent(CType(e.Row,tblF4806XSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblF4806XSummaryRow(ByVal row As tblF4806XSummaryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTransferToReturn = New dsTransferToReturn()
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
            attribute2.FixedValue = "tblF4806XSummaryDataTable"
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
    Partial Public Class tblTransferLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTransferLogRow)
        
        Private columnTransferID As Global.System.Data.DataColumn
        
        Private columnTransferReturn As Global.System.Data.DataColumn
        
        Private columnTransferTerm As Global.System.Data.DataColumn
        
        Private columnTransferDate As Global.System.Data.DataColumn
        
        Private columnEntityID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTransferLog"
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
        Public ReadOnly Property TransferIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransferReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransferTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransferDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferDate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTransferLogRow
            Get
                Return CType(Me.Rows(index),tblTransferLogRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTransferLogRowChanging As tblTransferLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTransferLogRowChanged As tblTransferLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTransferLogRowDeleting As tblTransferLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTransferLogRowDeleted As tblTransferLogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblTransferLogRow(ByVal row As tblTransferLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblTransferLogRow(ByVal TransferReturn As String, ByVal TransferTerm As String, ByVal TransferDate As Date, ByVal EntityID As Integer) As tblTransferLogRow
            Dim rowtblTransferLogRow As tblTransferLogRow = CType(Me.NewRow,tblTransferLogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TransferReturn, TransferTerm, TransferDate, EntityID}
            rowtblTransferLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTransferLogRow)
            Return rowtblTransferLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTransferID(ByVal TransferID As Integer) As tblTransferLogRow
            Return CType(Me.Rows.Find(New Object() {TransferID}),tblTransferLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTransferLogDataTable = CType(MyBase.Clone,tblTransferLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTransferLogDataTable()
        End Function
        
    End Class
    
End Class
