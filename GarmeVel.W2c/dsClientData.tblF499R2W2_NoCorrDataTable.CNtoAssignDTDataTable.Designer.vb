Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF499R2W2_NoCorrDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF499R2W2_NoCorrRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEmployeeID = MyBase.Columns("EmployeeID")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnCompleteName = MyBase.Columns("CompleteName")
            Me.columnF499R2W2ControlNumber = MyBase.Columns("F499R2W2ControlNumber")
            Me.columnF499R2W2ID = MyBase.Columns("F499R2W2ID")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastFather = MyBase.Columns("LastFather")
            Me.columnLastMother = MyBase.Columns("LastMother")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnF499R2W2DatePenStart = MyBase.Columns("F499R2W2DatePenStart")
            Me.columnF499R2W2CostPensionAnnuity = MyBase.Columns("F499R2W2CostPensionAnnuity")
            Me.columnF499R2W2Wages = MyBase.Columns("F499R2W2Wages")
            Me.columnF499R2W2Commissions = MyBase.Columns("F499R2W2Commissions")
            Me.columnF499R2W2Allowances = MyBase.Columns("F499R2W2Allowances")
            Me.columnF499R2W2Tips = MyBase.Columns("F499R2W2Tips")
            Me.columnF499R2W2ReimbursedExpenses = MyBase.Columns("F499R2W2ReimbursedExpenses")
            Me.columnF499R2W2TaxWithheld = MyBase.Columns("F499R2W2TaxWithheld")
            Me.columnF499R2W2RetirementFund = MyBase.Columns("F499R2W2RetirementFund")
            Me.columnF499R2W2ContCODAPlans = MyBase.Columns("F499R2W2ContCODAPlans")
            Me.columnF499R2W2SocSecWages = MyBase.Columns("F499R2W2SocSecWages")
            Me.columnF499R2W2SocSecTaxWithheld = MyBase.Columns("F499R2W2SocSecTaxWithheld")
            Me.columnF499R2W2MedWagesTips = MyBase.Columns("F499R2W2MedWagesTips")
            Me.columnF499R2W2SocSecTips = MyBase.Columns("F499R2W2SocSecTips")
            Me.columnF499R2W2UncSocSecTaxTips = MyBase.Columns("F499R2W2UncSocSecTaxTips")
            Me.columnF499R2W2UncMedTaxTips = MyBase.Columns("F499R2W2UncMedTaxTips")
            Me.columnF499R2W2SalActNO324 = MyBase.Columns("F499R2W2SalActNO324")
            Me.columnF499R2W2MedTaxWithheld = MyBase.Columns("F499R2W2MedTaxWithheld")
            Me.columnOperClosingDate = MyBase.Columns("OperClosingDate")
            Me.columnTaxYear = MyBase.Columns("TaxYear")
            Me.columnSelected = MyBase.Columns("Selected")
            Me.columnF499R2W2HealthCoverage = MyBase.Columns("F499R2W2HealthCoverage")
            Me.columnF499R2W2Contributions = MyBase.Columns("F499R2W2Contributions")
            Me.columnF499R2W2SaveDuplicate = MyBase.Columns("F499R2W2SaveDuplicate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEmployeeID = New Global.System.Data.DataColumn("EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeID)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnCompleteName = New Global.System.Data.DataColumn("CompleteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompleteName)
            Me.columnF499R2W2ControlNumber = New Global.System.Data.DataColumn("F499R2W2ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ControlNumber)
            Me.columnF499R2W2ID = New Global.System.Data.DataColumn("F499R2W2ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ID)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnLastFather = New Global.System.Data.DataColumn("LastFather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastFather)
            Me.columnLastMother = New Global.System.Data.DataColumn("LastMother", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMother)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnF499R2W2DatePenStart = New Global.System.Data.DataColumn("F499R2W2DatePenStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2DatePenStart)
            Me.columnF499R2W2CostPensionAnnuity = New Global.System.Data.DataColumn("F499R2W2CostPensionAnnuity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2CostPensionAnnuity)
            Me.columnF499R2W2Wages = New Global.System.Data.DataColumn("F499R2W2Wages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Wages)
            Me.columnF499R2W2Commissions = New Global.System.Data.DataColumn("F499R2W2Commissions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Commissions)
            Me.columnF499R2W2Allowances = New Global.System.Data.DataColumn("F499R2W2Allowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Allowances)
            Me.columnF499R2W2Tips = New Global.System.Data.DataColumn("F499R2W2Tips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Tips)
            Me.columnF499R2W2ReimbursedExpenses = New Global.System.Data.DataColumn("F499R2W2ReimbursedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ReimbursedExpenses)
            Me.columnF499R2W2TaxWithheld = New Global.System.Data.DataColumn("F499R2W2TaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2TaxWithheld)
            Me.columnF499R2W2RetirementFund = New Global.System.Data.DataColumn("F499R2W2RetirementFund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2RetirementFund)
            Me.columnF499R2W2ContCODAPlans = New Global.System.Data.DataColumn("F499R2W2ContCODAPlans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ContCODAPlans)
            Me.columnF499R2W2SocSecWages = New Global.System.Data.DataColumn("F499R2W2SocSecWages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SocSecWages)
            Me.columnF499R2W2SocSecTaxWithheld = New Global.System.Data.DataColumn("F499R2W2SocSecTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SocSecTaxWithheld)
            Me.columnF499R2W2MedWagesTips = New Global.System.Data.DataColumn("F499R2W2MedWagesTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2MedWagesTips)
            Me.columnF499R2W2SocSecTips = New Global.System.Data.DataColumn("F499R2W2SocSecTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SocSecTips)
            Me.columnF499R2W2UncSocSecTaxTips = New Global.System.Data.DataColumn("F499R2W2UncSocSecTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2UncSocSecTaxTips)
            Me.columnF499R2W2UncMedTaxTips = New Global.System.Data.DataColumn("F499R2W2UncMedTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2UncMedTaxTips)
            Me.columnF499R2W2SalActNO324 = New Global.System.Data.DataColumn("F499R2W2SalActNO324", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SalActNO324)
            Me.columnF499R2W2MedTaxWithheld = New Global.System.Data.DataColumn("F499R2W2MedTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2MedTaxWithheld)
            Me.columnOperClosingDate = New Global.System.Data.DataColumn("OperClosingDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperClosingDate)
            Me.columnTaxYear = New Global.System.Data.DataColumn("TaxYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxYear)
            Me.columnSelected = New Global.System.Data.DataColumn("Selected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelected)
            Me.columnF499R2W2HealthCoverage = New Global.System.Data.DataColumn("F499R2W2HealthCoverage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2HealthCoverage)
            Me.columnF499R2W2Contributions = New Global.System.Data.DataColumn("F499R2W2Contributions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Contributions)
            Me.columnF499R2W2SaveDuplicate = New Global.System.Data.DataColumn("F499R2W2SaveDuplicate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SaveDuplicate)
            Me.columnEmployeeID.AutoIncrement = true
            Me.columnEmployeeID.AutoIncrementSeed = -1
            Me.columnEmployeeID.AutoIncrementStep = -1
            Me.columnSocialSecurityNo.MaxLength = 9
            Me.columnCompleteName.ReadOnly = true
            Me.columnCompleteName.MaxLength = 255
            Me.columnF499R2W2ControlNumber.MaxLength = 9
            Me.columnF499R2W2ID.AutoIncrement = true
            Me.columnF499R2W2ID.AutoIncrementSeed = -1
            Me.columnF499R2W2ID.AutoIncrementStep = -1
            Me.columnFirstName.MaxLength = 30
            Me.columnMiddleName.MaxLength = 1
            Me.columnLastFather.MaxLength = 50
            Me.columnLastMother.MaxLength = 50
            Me.columnAddress1.MaxLength = 50
            Me.columnAddress2.MaxLength = 50
            Me.columnCity.MaxLength = 30
            Me.columnState.MaxLength = 2
            Me.columnZipCode.MaxLength = 9
            Me.columnF499R2W2DatePenStart.MaxLength = 10
            Me.columnOperClosingDate.MaxLength = 10
            Me.columnTaxYear.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblF499R2W2_NoCorrRow() As tblF499R2W2_NoCorrRow
            Return CType(Me.NewRow,tblF499R2W2_NoCorrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF499R2W2_NoCorrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF499R2W2_NoCorrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblF499R2W2_NoCorrRowChangedEvent) Is Nothing) Then
                RaiseEvent tblF499R2W2_NoCorrRowChanged(Me, New tblF499R2W2_NoCorrRowChangeEvent(CType(e.Row,tblF499R2W2_NoCorrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblF499R2W2_NoCorrRowChangingEvent) Is Nothing) Then
                RaiseEvent tblF499R2W2_NoCorrRowChanging(Me, New tblF499R2W2_NoCorrRowChangeEvent(CType(e.Row,tblF499R2W2_NoCorrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblF499R2W2_NoCorrRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblF499R2W2_NoCorrRowDeleted(Me, New tblF499R2W2_NoCorrRowChangeEvent(CType(e.Row,tblF499R2W2_NoCorrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblF499R2W2_NoCorrRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblF499R2W2_NoCorrRowDeleting(Me, New tblF499R2W2_NoCorrRowChangeEvent(CType(e.Row,tblF499R2W2_NoCorrRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblF499R2W2_NoCorrRow(ByVal row As tblF499R2W2_NoCorrRow)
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
            attribute2.FixedValue = "tblF499R2W2_NoCorrDataTable"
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
    Partial Public Class CNtoAssignDTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CNtoAssignDTRow)
        
        Private columnControlNumber As Global.System.Data.DataColumn
        
        Private columnCNRangeID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CNtoAssignDT"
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
        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CNRangeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNRangeID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CNtoAssignDTRow
            Get
                Return CType(Me.Rows(index),CNtoAssignDTRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CNtoAssignDTRowChanging As CNtoAssignDTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CNtoAssignDTRowChanged As CNtoAssignDTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CNtoAssignDTRowDeleting As CNtoAssignDTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CNtoAssignDTRowDeleted As CNtoAssignDTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCNtoAssignDTRow(ByVal row As CNtoAssignDTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCNtoAssignDTRow(ByVal ControlNumber As String, ByVal CNRangeID As String) As CNtoAssignDTRow
            Dim rowCNtoAssignDTRow As CNtoAssignDTRow = CType(Me.NewRow,CNtoAssignDTRow)
            Dim columnValuesArray() As Object = New Object() {ControlNumber, CNRangeID}
            rowCNtoAssignDTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCNtoAssignDTRow)
            Return rowCNtoAssignDTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CNtoAssignDTDataTable = CType(MyBase.Clone,CNtoAssignDTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CNtoAssignDTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControlNumber = MyBase.Columns("ControlNumber")
            Me.columnCNRangeID = MyBase.Columns("CNRangeID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControlNumber = New Global.System.Data.DataColumn("ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNumber)
            Me.columnCNRangeID = New Global.System.Data.DataColumn("CNRangeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNRangeID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCNtoAssignDTRow() As CNtoAssignDTRow
            Return CType(Me.NewRow,CNtoAssignDTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CNtoAssignDTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CNtoAssignDTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CNtoAssignDTRowChangedEvent) Is Nothing) Then
                RaiseEvent CNtoAssignDTRowChanged(Me, New CNtoAssignDTRowChangeEvent(CType(e.Row,CNtoAssignDTRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
