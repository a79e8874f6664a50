Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPayrollDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayrollDetailRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPayrollDetailRow
            Get
                Return CType(Me.Rows(index),tblPayrollDetailRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayrollDetailRowChanging As tblPayrollDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayrollDetailRowChanged As tblPayrollDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayrollDetailRowDeleting As tblPayrollDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayrollDetailRowDeleted As tblPayrollDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblPayrollDetailRow(ByVal row As tblPayrollDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblPayrollDetailRow( _
                    ByVal PayrollID As Integer,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal Wages As Decimal,  _
                    ByVal Commissions As Decimal,  _
                    ByVal Allowances As Decimal,  _
                    ByVal Tips As Decimal,  _
                    ByVal ReimbursedExpenses As Decimal,  _
                    ByVal SalActNo324 As Decimal,  _
                    ByVal TaxWithheld As Decimal,  _
                    ByVal SocSecTaxWithheld As Decimal,  _
                    ByVal MedTaxWithheld As Decimal,  _
                    ByVal ChaufferSS As Decimal,  _
                    ByVal ChaufferTotalWeeks As Integer,  _
                    ByVal Disability As Decimal,  _
                    ByVal MedicalInsurance As Decimal,  _
                    ByVal ContCODAPlans As Decimal,  _
                    ByVal RetirementFund As Decimal,  _
                    ByVal OtherDeductions As Decimal,  _
                    ByVal ImportID As Integer,  _
                    ByVal CreatedDateTime As Date,  _
                    ByVal LastModifyDateTime As Date,  _
                    ByVal PayrollTransfered As Boolean,  _
                    ByVal PayrollTransferedDate As String) As tblPayrollDetailRow
            Dim rowtblPayrollDetailRow As tblPayrollDetailRow = CType(Me.NewRow,tblPayrollDetailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PayrollID, EmployeeID, Wages, Commissions, Allowances, Tips, ReimbursedExpenses, SalActNo324, TaxWithheld, SocSecTaxWithheld, MedTaxWithheld, ChaufferSS, ChaufferTotalWeeks, Disability, MedicalInsurance, ContCODAPlans, RetirementFund, OtherDeductions, ImportID, CreatedDateTime, LastModifyDateTime, PayrollTransfered, PayrollTransferedDate}
            rowtblPayrollDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPayrollDetailRow)
            Return rowtblPayrollDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPayrollDetailID(ByVal PayrollDetailID As Integer) As tblPayrollDetailRow
            Return CType(Me.Rows.Find(New Object() {PayrollDetailID}),tblPayrollDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPayrollDetailDataTable = CType(MyBase.Clone,tblPayrollDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPayrollDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPayrollDetailID = MyBase.Columns("PayrollDetailID")
            Me.columnPayrollID = MyBase.Columns("PayrollID")
            Me.columnEmployeeID = MyBase.Columns("EmployeeID")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnCommissions = MyBase.Columns("Commissions")
            Me.columnAllowances = MyBase.Columns("Allowances")
            Me.columnTips = MyBase.Columns("Tips")
            Me.columnReimbursedExpenses = MyBase.Columns("ReimbursedExpenses")
            Me.columnSalActNo324 = MyBase.Columns("SalActNo324")
            Me.columnTaxWithheld = MyBase.Columns("TaxWithheld")
            Me.columnSocSecTaxWithheld = MyBase.Columns("SocSecTaxWithheld")
            Me.columnMedTaxWithheld = MyBase.Columns("MedTaxWithheld")
            Me.columnChaufferSS = MyBase.Columns("ChaufferSS")
            Me.columnChaufferTotalWeeks = MyBase.Columns("ChaufferTotalWeeks")
            Me.columnDisability = MyBase.Columns("Disability")
            Me.columnMedicalInsurance = MyBase.Columns("MedicalInsurance")
            Me.columnContCODAPlans = MyBase.Columns("ContCODAPlans")
            Me.columnRetirementFund = MyBase.Columns("RetirementFund")
            Me.columnOtherDeductions = MyBase.Columns("OtherDeductions")
            Me.columnImportID = MyBase.Columns("ImportID")
            Me.columnCreatedDateTime = MyBase.Columns("CreatedDateTime")
            Me.columnLastModifyDateTime = MyBase.Columns("LastModifyDateTime")
            Me.columnPayrollTransfered = MyBase.Columns("PayrollTransfered")
            Me.columnPayrollTransferedDate = MyBase.Columns("PayrollTransferedDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPayrollDetailID = New Global.System.Data.DataColumn("PayrollDetailID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollDetailID)
            Me.columnPayrollID = New Global.System.Data.DataColumn("PayrollID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollID)
            Me.columnEmployeeID = New Global.System.Data.DataColumn("EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeID)
            Me.columnWages = New Global.System.Data.DataColumn("Wages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWages)
            Me.columnCommissions = New Global.System.Data.DataColumn("Commissions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissions)
            Me.columnAllowances = New Global.System.Data.DataColumn("Allowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowances)
            Me.columnTips = New Global.System.Data.DataColumn("Tips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTips)
            Me.columnReimbursedExpenses = New Global.System.Data.DataColumn("ReimbursedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimbursedExpenses)
            Me.columnSalActNo324 = New Global.System.Data.DataColumn("SalActNo324", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalActNo324)
            Me.columnTaxWithheld = New Global.System.Data.DataColumn("TaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxWithheld)
            Me.columnSocSecTaxWithheld = New Global.System.Data.DataColumn("SocSecTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTaxWithheld)
            Me.columnMedTaxWithheld = New Global.System.Data.DataColumn("MedTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedTaxWithheld)
            Me.columnChaufferSS = New Global.System.Data.DataColumn("ChaufferSS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufferSS)
            Me.columnChaufferTotalWeeks = New Global.System.Data.DataColumn("ChaufferTotalWeeks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufferTotalWeeks)
            Me.columnDisability = New Global.System.Data.DataColumn("Disability", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisability)
            Me.columnMedicalInsurance = New Global.System.Data.DataColumn("MedicalInsurance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalInsurance)
            Me.columnContCODAPlans = New Global.System.Data.DataColumn("ContCODAPlans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContCODAPlans)
            Me.columnRetirementFund = New Global.System.Data.DataColumn("RetirementFund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetirementFund)
            Me.columnOtherDeductions = New Global.System.Data.DataColumn("OtherDeductions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherDeductions)
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnCreatedDateTime = New Global.System.Data.DataColumn("CreatedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedDateTime)
            Me.columnLastModifyDateTime = New Global.System.Data.DataColumn("LastModifyDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastModifyDateTime)
            Me.columnPayrollTransfered = New Global.System.Data.DataColumn("PayrollTransfered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollTransfered)
            Me.columnPayrollTransferedDate = New Global.System.Data.DataColumn("PayrollTransferedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollTransferedDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPayrollDetailID}, true))
            Me.columnPayrollDetailID.AutoIncrement = true
            Me.columnPayrollDetailID.AllowDBNull = false
            Me.columnPayrollDetailID.Unique = true
            Me.columnPayrollTransferedDate.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblPayrollDetailRow() As tblPayrollDetailRow
            Return CType(Me.NewRow,tblPayrollDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPayrollDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPayrollDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPayrollDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPayrollDetailRowChanged(Me, New tblPayrollDetailRowChangeEvent(CType(e.Row,tblPayrollDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPayrollDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPayrollDetailRowChanging(Me, New tblPayrollDetailRowChangeEvent(CType(e.Row,tblPayrollDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPayrollDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPayrollDetailRowDeleted(Me, New tblPayrollDetailRowChangeEvent(CType(e.Row,tblPayrollDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPayrollDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPayrollDetailRowDeleting(Me, New tblPayrollDetailRowChangeEvent(CType(e.Row,tblPayrollDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblPayrollDetailRow(ByVal row As tblPayrollDetailRow)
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
            attribute2.FixedValue = "tblPayrollDetailDataTable"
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
    Partial Public Class tblPayrollSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPayrollSettings As tblPayrollSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayrollSettings = CType(Me.Table,tblPayrollSettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Return CType(Me(Me.tabletblPayrollSettings.EntityIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPayrollSettings.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxDisability() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.MaxDisabilityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxDisability' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.MaxDisabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxStateUnemployment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.MaxStateUnemploymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxStateUnemployment' in table 'tblPayrollSettings' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.MaxStateUnemploymentColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
