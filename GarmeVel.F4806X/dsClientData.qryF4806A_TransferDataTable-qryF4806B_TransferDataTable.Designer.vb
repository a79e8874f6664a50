Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryF4806A_TransferDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryF4806A_TransferRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryF4806A_TransferRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryF4806A_TransferRowDeleted(Me, New qryF4806A_TransferRowChangeEvent(CType(e.Row,qryF4806A_TransferRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryF4806A_TransferRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryF4806A_TransferRowDeleting(Me, New qryF4806A_TransferRowChangeEvent(CType(e.Row,qryF4806A_TransferRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveqryF4806A_TransferRow(ByVal row As qryF4806A_TransferRow)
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
            attribute2.FixedValue = "qryF4806A_TransferDataTable"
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
    Partial Public Class qryF4806B_TransferDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryF4806B_TransferRow)
        
        Private columnPayeeID As Global.System.Data.DataColumn
        
        Private columnEntityID As Global.System.Data.DataColumn
        
        Private columnAcctID As Global.System.Data.DataColumn
        
        Private columnSumOfAmountBilled As Global.System.Data.DataColumn
        
        Private columnSumOfAmountWithheld As Global.System.Data.DataColumn
        
        Private columnF4806Paid01 As Global.System.Data.DataColumn
        
        Private columnF4806Paid02 As Global.System.Data.DataColumn
        
        Private columnF4806Paid03 As Global.System.Data.DataColumn
        
        Private columnF4806Paid04 As Global.System.Data.DataColumn
        
        Private columnF4806Paid05 As Global.System.Data.DataColumn
        
        Private columnF4806Paid06 As Global.System.Data.DataColumn
        
        Private columnF4806Paid07 As Global.System.Data.DataColumn
        
        Private columnF4806Paid08 As Global.System.Data.DataColumn
        
        Private columnF4806Paid09 As Global.System.Data.DataColumn
        
        Private columnF4806Paid10 As Global.System.Data.DataColumn
        
        Private columnF4806With01 As Global.System.Data.DataColumn
        
        Private columnF4806With02 As Global.System.Data.DataColumn
        
        Private columnF4806With03 As Global.System.Data.DataColumn
        
        Private columnF4806With04 As Global.System.Data.DataColumn
        
        Private columnF4806With05 As Global.System.Data.DataColumn
        
        Private columnF4806With06 As Global.System.Data.DataColumn
        
        Private columnF4806With07 As Global.System.Data.DataColumn
        
        Private columnF4806With08 As Global.System.Data.DataColumn
        
        Private columnF4806With09 As Global.System.Data.DataColumn
        
        Private columnF4806With10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryF4806B_Transfer"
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
        Public ReadOnly Property AcctIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumOfAmountBilledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfAmountBilled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumOfAmountWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfAmountWithheld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid05
            End Get
        End Property
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryF4806B_TransferRow
            Get
                Return CType(Me.Rows(index),qryF4806B_TransferRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryF4806B_TransferRowChanging As qryF4806B_TransferRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryF4806B_TransferRowChanged As qryF4806B_TransferRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryF4806B_TransferRowDeleting As qryF4806B_TransferRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryF4806B_TransferRowDeleted As qryF4806B_TransferRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddqryF4806B_TransferRow(ByVal row As qryF4806B_TransferRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddqryF4806B_TransferRow(ByVal EntityID As Integer, ByVal AcctID As Integer, ByVal SumOfAmountBilled As Decimal, ByVal SumOfAmountWithheld As Decimal, ByVal F4806Paid01 As Decimal, ByVal F4806Paid02 As Decimal, ByVal F4806Paid03 As Decimal, ByVal F4806Paid04 As Decimal, ByVal F4806Paid05 As Decimal, ByVal F4806Paid06 As Decimal, ByVal F4806Paid07 As Decimal, ByVal F4806Paid08 As Decimal, ByVal F4806Paid09 As Decimal, ByVal F4806Paid10 As Decimal, ByVal F4806With01 As Decimal, ByVal F4806With02 As Decimal, ByVal F4806With03 As Decimal, ByVal F4806With04 As Decimal, ByVal F4806With05 As Decimal, ByVal F4806With06 As Decimal, ByVal F4806With07 As Decimal, ByVal F4806With08 As Decimal, ByVal F4806With09 As Decimal, ByVal F4806With10 As Decimal) As qryF4806B_TransferRow
            Dim rowqryF4806B_TransferRow As qryF4806B_TransferRow = CType(Me.NewRow,qryF4806B_TransferRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EntityID, AcctID, SumOfAmountBilled, SumOfAmountWithheld, F4806Paid01, F4806Paid02, F4806Paid03, F4806Paid04, F4806Paid05, F4806Paid06, F4806Paid07, F4806Paid08, F4806Paid09, F4806Paid10, F4806With01, F4806With02, F4806With03, F4806With04, F4806With05, F4806With06, F4806With07, F4806With08, F4806With09, F4806With10}
            rowqryF4806B_TransferRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryF4806B_TransferRow)
            Return rowqryF4806B_TransferRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryF4806B_TransferDataTable = CType(MyBase.Clone,qryF4806B_TransferDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryF4806B_TransferDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnAcctID = MyBase.Columns("AcctID")
            Me.columnSumOfAmountBilled = MyBase.Columns("SumOfAmountBilled")
            Me.columnSumOfAmountWithheld = MyBase.Columns("SumOfAmountWithheld")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnAcctID = New Global.System.Data.DataColumn("AcctID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctID)
            Me.columnSumOfAmountBilled = New Global.System.Data.DataColumn("SumOfAmountBilled", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOfAmountBilled)
            Me.columnSumOfAmountWithheld = New Global.System.Data.DataColumn("SumOfAmountWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOfAmountWithheld)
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
            Me.columnPayeeID.AutoIncrement = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewqryF4806B_TransferRow() As qryF4806B_TransferRow
            Return CType(Me.NewRow,qryF4806B_TransferRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryF4806B_TransferRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryF4806B_TransferRow)
        End Function
        
    End Class
    
End Class
