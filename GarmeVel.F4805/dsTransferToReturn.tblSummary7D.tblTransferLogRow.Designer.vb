Option Strict Off
Option Explicit On

Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSummary7DDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSummary7DRow)
        
        Private columnFormCount As Global.System.Data.DataColumn
        
        Private columnLine01Tot As Global.System.Data.DataColumn
        
        Private columnLine01Int As Global.System.Data.DataColumn
        
        Private columnLine02Tot As Global.System.Data.DataColumn
        
        Private columnLine02Int As Global.System.Data.DataColumn
        
        Private columnLine03Tot As Global.System.Data.DataColumn
        
        Private columnLine03Int As Global.System.Data.DataColumn
        
        Private columnLine04Tot As Global.System.Data.DataColumn
        
        Private columnLine04Int As Global.System.Data.DataColumn
        
        Private columnLine05Tot As Global.System.Data.DataColumn
        
        Private columnLine05Int As Global.System.Data.DataColumn
        
        Private columnLine06Tot As Global.System.Data.DataColumn
        
        Private columnLine06Int As Global.System.Data.DataColumn
        
        Private columnLine07Tot As Global.System.Data.DataColumn
        
        Private columnLine07Int As Global.System.Data.DataColumn
        
        Private columnLine08Tot As Global.System.Data.DataColumn
        
        Private columnLine08Int As Global.System.Data.DataColumn
        
        Private columnLine09Tot As Global.System.Data.DataColumn
        
        Private columnLine09Int As Global.System.Data.DataColumn
        
        Private columnLine10Tot As Global.System.Data.DataColumn
        
        Private columnLine10Int As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        
        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn
        
        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn
        
        Private columnCompanyPostalCity As Global.System.Data.DataColumn
        
        Private columnCompanyPostalState As Global.System.Data.DataColumn
        
        Private columnCompanyPostalZip As Global.System.Data.DataColumn
        
        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn
        
        Private columnCompanyTaxYear As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummary7DRowChanging As tblSummary7DRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummary7DRowChanged As tblSummary7DRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummary7DRowDeleting As tblSummary7DRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummary7DRowDeleted As tblSummary7DRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblSummary7DRow(ByVal FormCount As Integer, ByVal Line01Tot As Decimal, ByVal Line01Int As Decimal, ByVal Line02Tot As Decimal, ByVal Line02Int As Decimal, ByVal Line03Tot As Decimal, ByVal Line03Int As Decimal, ByVal Line04Tot As Decimal, ByVal Line04Int As Decimal, ByVal Line05Tot As Decimal, ByVal Line05Int As Decimal, ByVal Line06Tot As Decimal, ByVal Line06Int As Decimal, ByVal Line07Tot As Decimal, ByVal Line07Int As Decimal, ByVal Line08Tot As Decimal, ByVal Line08Int As Decimal, ByVal Line09Tot As Decimal, ByVal Line09Int As Decimal, ByVal Line10Tot As Decimal, ByVal Line10Int As Decimal, ByVal CompanyName As String, ByVal CompanyIDNumber As String, ByVal CompanyPostalAddress1 As String, ByVal CompanyPostalAddress2 As String, ByVal CompanyPostalCity As String, ByVal CompanyPostalState As String, ByVal CompanyPostalZip As String, ByVal CompanyTypeofBusiness As Integer, ByVal CompanyTaxYear As String) As tblSummary7DRow
            Dim rowtblSummary7DRow As tblSummary7DRow = CType(Me.NewRow,tblSummary7DRow)
            Dim columnValuesArray() As Object = New Object() {FormCount, Line01Tot, Line01Int, Line02Tot, Line02Int, Line03Tot, Line03Int, Line04Tot, Line04Int, Line05Tot, Line05Int, Line06Tot, Line06Int, Line07Tot, Line07Int, Line08Tot, Line08Int, Line09Tot, Line09Int, Line10Tot, Line10Int, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyTypeofBusiness, CompanyTaxYear}
            rowtblSummary7DRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSummary7DRow)
            Return rowtblSummary7DRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSummary7DDataTable = CType(MyBase.Clone,tblSummary7DDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSummary7DDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFormCount = MyBase.Columns("FormCount")
            Me.columnLine01Tot = MyBase.Columns("Line01Tot")
            Me.columnLine01Int = MyBase.Columns("Line01Int")
            Me.columnLine02Tot = MyBase.Columns("Line02Tot")
            Me.columnLine02Int = MyBase.Columns("Line02Int")
            Me.columnLine03Tot = MyBase.Columns("Line03Tot")
            Me.columnLine03Int = MyBase.Columns("Line03Int")
            Me.columnLine04Tot = MyBase.Columns("Line04Tot")
            Me.columnLine04Int = MyBase.Columns("Line04Int")
            Me.columnLine05Tot = MyBase.Columns("Line05Tot")
            Me.columnLine05Int = MyBase.Columns("Line05Int")
            Me.columnLine06Tot = MyBase.Columns("Line06Tot")
            Me.columnLine06Int = MyBase.Columns("Line06Int")
            Me.columnLine07Tot = MyBase.Columns("Line07Tot")
            Me.columnLine07Int = MyBase.Columns("Line07Int")
            Me.columnLine08Tot = MyBase.Columns("Line08Tot")
            Me.columnLine08Int = MyBase.Columns("Line08Int")
            Me.columnLine09Tot = MyBase.Columns("Line09Tot")
            Me.columnLine09Int = MyBase.Columns("Line09Int")
            Me.columnLine10Tot = MyBase.Columns("Line10Tot")
            Me.columnLine10Int = MyBase.Columns("Line10Int")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnCompanyPostalAddress1 = MyBase.Columns("CompanyPostalAddress1")
            Me.columnCompanyPostalAddress2 = MyBase.Columns("CompanyPostalAddress2")
            Me.columnCompanyPostalCity = MyBase.Columns("CompanyPostalCity")
            Me.columnCompanyPostalState = MyBase.Columns("CompanyPostalState")
            Me.columnCompanyPostalZip = MyBase.Columns("CompanyPostalZip")
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnCompanyTaxYear = MyBase.Columns("CompanyTaxYear")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFormCount = New Global.System.Data.DataColumn("FormCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormCount)
            Me.columnLine01Tot = New Global.System.Data.DataColumn("Line01Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Tot)
            Me.columnLine01Int = New Global.System.Data.DataColumn("Line01Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Int)
            Me.columnLine02Tot = New Global.System.Data.DataColumn("Line02Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Tot)
            Me.columnLine02Int = New Global.System.Data.DataColumn("Line02Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Int)
            Me.columnLine03Tot = New Global.System.Data.DataColumn("Line03Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Tot)
            Me.columnLine03Int = New Global.System.Data.DataColumn("Line03Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Int)
            Me.columnLine04Tot = New Global.System.Data.DataColumn("Line04Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Tot)
            Me.columnLine04Int = New Global.System.Data.DataColumn("Line04Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Int)
            Me.columnLine05Tot = New Global.System.Data.DataColumn("Line05Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Tot)
            Me.columnLine05Int = New Global.System.Data.DataColumn("Line05Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Int)
            Me.columnLine06Tot = New Global.System.Data.DataColumn("Line06Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Tot)
            Me.columnLine06Int = New Global.System.Data.DataColumn("Line06Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Int)
            Me.columnLine07Tot = New Global.System.Data.DataColumn("Line07Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Tot)
            Me.columnLine07Int = New Global.System.Data.DataColumn("Line07Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Int)
            Me.columnLine08Tot = New Global.System.Data.DataColumn("Line08Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Tot)
            Me.columnLine08Int = New Global.System.Data.DataColumn("Line08Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Int)
            Me.columnLine09Tot = New Global.System.Data.DataColumn("Line09Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Tot)
            Me.columnLine09Int = New Global.System.Data.DataColumn("Line09Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Int)
            Me.columnLine10Tot = New Global.System.Data.DataColumn("Line10Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Tot)
            Me.columnLine10Int = New Global.System.Data.DataColumn("Line10Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Int)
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
            Me.columnCompanyTypeofBusiness = New Global.System.Data.DataColumn("CompanyTypeofBusiness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTypeofBusiness)
            Me.columnCompanyTaxYear = New Global.System.Data.DataColumn("CompanyTaxYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTaxYear)
            Me.columnCompanyName.MaxLength = 50
            Me.columnCompanyIDNumber.MaxLength = 9
            Me.columnCompanyPostalAddress1.MaxLength = 50
            Me.columnCompanyPostalAddress2.MaxLength = 50
            Me.columnCompanyPostalCity.MaxLength = 35
            Me.columnCompanyPostalState.MaxLength = 2
            Me.columnCompanyPostalZip.MaxLength = 9
            Me.columnCompanyTaxYear.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblSummary7DRow() As tblSummary7DRow
            Return CType(Me.NewRow,tblSummary7DRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSummary7DRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSummary7DRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSummary7DRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSummary7DRowChanged(Me, New tblSummary7DRowChangeEvent(CType(e.Row,tblSummary7DRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSummary7DRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSummary7DRowChanging(Me, New tblSummary7DRowChangeEvent(CType(e.Row,tblSummary7DRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSummary7DRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSummary7DRowDeleted(Me, New tblSummary7DRowChangeEvent(CType(e.Row,tblSummary7DRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSummary7DRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSummary7DRowDeleting(Me, New tblSummary7DRowChangeEvent(CType(e.Row,tblSummary7DRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblSummary7DRow(ByVal row As tblSummary7DRow)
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
            attribute2.FixedValue = "tblSummary7DDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblTransferLogRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTransferLog As tblTransferLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTransferLog = CType(Me.Table,tblTransferLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransferID() As Integer
            Get
                Return CType(Me(Me.tabletblTransferLog.TransferIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTransferLog.TransferIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransferReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransferLog.TransferReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransferReturn' in table 'tblTransferLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransferLog.TransferReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransferTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransferLog.TransferTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransferTerm' in table 'tblTransferLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransferLog.TransferTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransferDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransferLog.TransferDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransferDate' in table 'tblTransferLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransferLog.TransferDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransferLog.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblTransferLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransferLog.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTransferReturnNull() As Boolean
            Return Me.IsNull(Me.tabletblTransferLog.TransferReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTransferReturnNull()
            Me(Me.tabletblTransferLog.TransferReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTransferTermNull() As Boolean
            Return Me.IsNull(Me.tabletblTransferLog.TransferTermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTransferTermNull()
            Me(Me.tabletblTransferLog.TransferTermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTransferDateNull() As Boolean
            Return Me.IsNull(Me.tabletblTransferLog.TransferDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTransferDateNull()
            Me(Me.tabletblTransferLog.TransferDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTransferLog.EntityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEntityIDNull()
            Me(Me.tabletblTransferLog.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSummary As tblSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSummary = CType(Me.Table,tblSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyIDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyIDNumber' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyIDNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalAddress1' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalAddress2' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalCity() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalCity' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalCityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
