Option Strict Off
Option Explicit On

Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSummaryRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnCompanyPostalAddress1 = New Global.System.Data.DataColumn("CompanyPostalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress1)
            Me.columnCompanyPostalAddress2 = New Global.System.Data.DataColumn("CompanyPostalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress2)
            Me.columnCompanyPostalCity = New Global.System.Data.DataColumn("CompanyPostalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalCity)
            Me.columnCompanyPostalState = New Global.System.Data.DataColumn("CompanyPostalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalState)
            Me.columnCompanyPostalZip = New Global.System.Data.DataColumn("CompanyPostalZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalZip)
            Me.columnCompanyTaxYear = New Global.System.Data.DataColumn("CompanyTaxYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTaxYear)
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
            Me.columnFormsCount = New Global.System.Data.DataColumn("FormsCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormsCount)
            Me.columnF4806XType = New Global.System.Data.DataColumn("F4806XType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806XType)
            Me.columnCompanyTypeofBusiness = New Global.System.Data.DataColumn("CompanyTypeofBusiness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTypeofBusiness)
            Me.columnF4806Paid11 = New Global.System.Data.DataColumn("F4806Paid11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid11)
            Me.columnF4806With11 = New Global.System.Data.DataColumn("F4806With11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With11)
            Me.columnCompanyName.MaxLength = 57
            Me.columnCompanyIDNumber.MaxLength = 9
            Me.columnCompanyPostalAddress1.MaxLength = 50
            Me.columnCompanyPostalAddress2.MaxLength = 50
            Me.columnCompanyPostalCity.MaxLength = 35
            Me.columnCompanyPostalState.MaxLength = 2
            Me.columnCompanyPostalZip.MaxLength = 9
            Me.columnCompanyTaxYear.MaxLength = 4
            Me.columnF4806XType.MaxLength = 4
            Me.columnF4806Paid11.DefaultValue = CType(0D,Decimal)
            Me.columnF4806With11.DefaultValue = CType(0D,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblSummaryRow() As tblSummaryRow
            Return CType(Me.NewRow,tblSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSummaryRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSummaryRowChanged(Me, New tblSummaryRowChangeEvent(CType(e.Row,tblSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSummaryRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSummaryRowChanging(Me, New tblSummaryRowChangeEvent(CType(e.Row,tblSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSummaryRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSummaryRowDeleted(Me, New tblSummaryRowChangeEvent(CType(e.Row,tblSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSummaryRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSummaryRowDeleting(Me, New tblSummaryRowChangeEvent(CType(e.Row,tblSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblSummaryRow(ByVal row As tblSummaryRow)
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
            attribute2.FixedValue = "tblSummaryDataTable"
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
    Partial Public Class tblSummary7CDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSummary7CRow)
        
        Private columnFormCount As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        
        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn
        
        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn
        
        Private columnCompanyPostalCity As Global.System.Data.DataColumn
        
        Private columnCompanyPostalState As Global.System.Data.DataColumn
        
        Private columnCompanyPostalZip As Global.System.Data.DataColumn
        
        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn
        
        Private columnCompanyTaxYear As Global.System.Data.DataColumn
        
        Private columnPaid4 As Global.System.Data.DataColumn
        
        Private columnPaid5 As Global.System.Data.DataColumn
        
        Private columnPaid6 As Global.System.Data.DataColumn
        
        Private columnPaid8 As Global.System.Data.DataColumn
        
        Private columnPaid11 As Global.System.Data.DataColumn
        
        Private columnPaid9 As Global.System.Data.DataColumn
        
        Private columnPaid7 As Global.System.Data.DataColumn
        
        Private columnPaid10 As Global.System.Data.DataColumn
        
        Private columnPaid13 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSummary7C"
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
        Public ReadOnly Property FormCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid13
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSummary7CRow
            Get
                Return CType(Me.Rows(index),tblSummary7CRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummary7CRowChanging As tblSummary7CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummary7CRowChanged As tblSummary7CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummary7CRowDeleting As tblSummary7CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummary7CRowDeleted As tblSummary7CRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblSummary7CRow(ByVal row As tblSummary7CRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblSummary7CRow(ByVal FormCount As Integer, ByVal CompanyName As String, ByVal CompanyIDNumber As String, ByVal CompanyPostalAddress1 As String, ByVal CompanyPostalAddress2 As String, ByVal CompanyPostalCity As String, ByVal CompanyPostalState As String, ByVal CompanyPostalZip As String, ByVal CompanyTypeofBusiness As Integer, ByVal CompanyTaxYear As String, ByVal Paid4 As Decimal, ByVal Paid5 As Decimal, ByVal Paid6 As Decimal, ByVal Paid8 As Decimal, ByVal Paid11 As Double, ByVal Paid9 As Decimal, ByVal Paid7 As Decimal, ByVal Paid10 As Decimal, ByVal Paid13 As Decimal) As tblSummary7CRow
            Dim rowtblSummary7CRow As tblSummary7CRow = CType(Me.NewRow,tblSummary7CRow)
            Dim columnValuesArray() As Object = New Object() {FormCount, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyTypeofBusiness, CompanyTaxYear, Paid4, Paid5, Paid6, Paid8, Paid11, Paid9, Paid7, Paid10, Paid13}
            rowtblSummary7CRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSummary7CRow)
            Return rowtblSummary7CRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSummary7CDataTable = CType(MyBase.Clone,tblSummary7CDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSummary7CDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFormCount = MyBase.Columns("FormCount")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnCompanyPostalAddress1 = MyBase.Columns("CompanyPostalAddress1")
            Me.columnCompanyPostalAddress2 = MyBase.Columns("CompanyPostalAddress2")
            Me.columnCompanyPostalCity = MyBase.Columns("CompanyPostalCity")
            Me.columnCompanyPostalState = MyBase.Columns("CompanyPostalState")
            Me.columnCompanyPostalZip = MyBase.Columns("CompanyPostalZip")
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnCompanyTaxYear = MyBase.Columns("CompanyTaxYear")
            Me.columnPaid4 = MyBase.Columns("Paid4")
            Me.columnPaid5 = MyBase.Columns("Paid5")
            Me.columnPaid6 = MyBase.Columns("Paid6")
            Me.columnPaid8 = MyBase.Columns("Paid8")
            Me.columnPaid11 = MyBase.Columns("Paid11")
            Me.columnPaid9 = MyBase.Columns("Paid9")
            Me.columnPaid7 = MyBase.Columns("Paid7")
            Me.columnPaid10 = MyBase.Columns("Paid10")
            Me.columnPaid13 = MyBase.Columns("Paid13")
        End Sub
        
    End Class
    
End Class
