Option Strict Off
Option Explicit On

Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPayrollSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayrollSettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnMaxDisability = MyBase.Columns("MaxDisability")
            Me.columnMaxStateUnemployment = MyBase.Columns("MaxStateUnemployment")
            Me.columnMaxSocialSecurity = MyBase.Columns("MaxSocialSecurity")
            Me.columnMaxBonus = MyBase.Columns("MaxBonus")
            Me.columnRateDisability = MyBase.Columns("RateDisability")
            Me.columnRateStateUnemployment = MyBase.Columns("RateStateUnemployment")
            Me.columnRateSpecialAssesment = MyBase.Columns("RateSpecialAssesment")
            Me.columnRateSocialSecurity = MyBase.Columns("RateSocialSecurity")
            Me.columnRateBonus = MyBase.Columns("RateBonus")
            Me.columnRateMedicare = MyBase.Columns("RateMedicare")
            Me.columnMaxSocSecTaxWith = MyBase.Columns("MaxSocSecTaxWith")
            Me.columnMaxCODA = MyBase.Columns("MaxCODA")
            Me.columnMaxFederalUnemployment = MyBase.Columns("MaxFederalUnemployment")
            Me.columnRateFederalUnemployment = MyBase.Columns("RateFederalUnemployment")
            Me.columnRateChauffer = MyBase.Columns("RateChauffer")
            Me.columnRateDisability_Employee = MyBase.Columns("RateDisability_Employee")
            Me.columnRateDisability_Employer = MyBase.Columns("RateDisability_Employer")
            Me.columnRateStateUnemployment_Employer = MyBase.Columns("RateStateUnemployment_Employer")
            Me.columnRateFederalUnemployment_Employer = MyBase.Columns("RateFederalUnemployment_Employer")
            Me.columnRateSpecialAssesment_Employer = MyBase.Columns("RateSpecialAssesment_Employer")
            Me.columnRateSocialSecurity_Employee = MyBase.Columns("RateSocialSecurity_Employee")
            Me.columnRateSocialSecurity_Employer = MyBase.Columns("RateSocialSecurity_Employer")
            Me.columnRateBonus_Employer = MyBase.Columns("RateBonus_Employer")
            Me.columnRateMedicare_Employee = MyBase.Columns("RateMedicare_Employee")
            Me.columnRateMedicare_Employer = MyBase.Columns("RateMedicare_Employer")
            Me.columnRateChauffer_Employee = MyBase.Columns("RateChauffer_Employee")
            Me.columnRateChauffer_Employer = MyBase.Columns("RateChauffer_Employer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnMaxDisability = New Global.System.Data.DataColumn("MaxDisability", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxDisability)
            Me.columnMaxStateUnemployment = New Global.System.Data.DataColumn("MaxStateUnemployment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxStateUnemployment)
            Me.columnMaxSocialSecurity = New Global.System.Data.DataColumn("MaxSocialSecurity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSocialSecurity)
            Me.columnMaxBonus = New Global.System.Data.DataColumn("MaxBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxBonus)
            Me.columnRateDisability = New Global.System.Data.DataColumn("RateDisability", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateDisability)
            Me.columnRateStateUnemployment = New Global.System.Data.DataColumn("RateStateUnemployment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateStateUnemployment)
            Me.columnRateSpecialAssesment = New Global.System.Data.DataColumn("RateSpecialAssesment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateSpecialAssesment)
            Me.columnRateSocialSecurity = New Global.System.Data.DataColumn("RateSocialSecurity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateSocialSecurity)
            Me.columnRateBonus = New Global.System.Data.DataColumn("RateBonus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateBonus)
            Me.columnRateMedicare = New Global.System.Data.DataColumn("RateMedicare", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateMedicare)
            Me.columnMaxSocSecTaxWith = New Global.System.Data.DataColumn("MaxSocSecTaxWith", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSocSecTaxWith)
            Me.columnMaxCODA = New Global.System.Data.DataColumn("MaxCODA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxCODA)
            Me.columnMaxFederalUnemployment = New Global.System.Data.DataColumn("MaxFederalUnemployment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFederalUnemployment)
            Me.columnRateFederalUnemployment = New Global.System.Data.DataColumn("RateFederalUnemployment", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateFederalUnemployment)
            Me.columnRateChauffer = New Global.System.Data.DataColumn("RateChauffer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateChauffer)
            Me.columnRateDisability_Employee = New Global.System.Data.DataColumn("RateDisability_Employee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateDisability_Employee)
            Me.columnRateDisability_Employer = New Global.System.Data.DataColumn("RateDisability_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateDisability_Employer)
            Me.columnRateStateUnemployment_Employer = New Global.System.Data.DataColumn("RateStateUnemployment_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateStateUnemployment_Employer)
            Me.columnRateFederalUnemployment_Employer = New Global.System.Data.DataColumn("RateFederalUnemployment_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateFederalUnemployment_Employer)
            Me.columnRateSpecialAssesment_Employer = New Global.System.Data.DataColumn("RateSpecialAssesment_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateSpecialAssesment_Employer)
            Me.columnRateSocialSecurity_Employee = New Global.System.Data.DataColumn("RateSocialSecurity_Employee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateSocialSecurity_Employee)
            Me.columnRateSocialSecurity_Employer = New Global.System.Data.DataColumn("RateSocialSecurity_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateSocialSecurity_Employer)
            Me.columnRateBonus_Employer = New Global.System.Data.DataColumn("RateBonus_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateBonus_Employer)
            Me.columnRateMedicare_Employee = New Global.System.Data.DataColumn("RateMedicare_Employee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateMedicare_Employee)
            Me.columnRateMedicare_Employer = New Global.System.Data.DataColumn("RateMedicare_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateMedicare_Employer)
            Me.columnRateChauffer_Employee = New Global.System.Data.DataColumn("RateChauffer_Employee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateChauffer_Employee)
            Me.columnRateChauffer_Employer = New Global.System.Data.DataColumn("RateChauffer_Employer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateChauffer_Employer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEntityID}, true))
            Me.columnEntityID.AllowDBNull = false
            Me.columnEntityID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblPayrollSettingsRow() As tblPayrollSettingsRow
            Return CType(Me.NewRow,tblPayrollSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPayrollSettingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPayrollSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPayrollSettingsRowChanged(Me, New tblPayrollSettingsRowChangeEvent(CType(e.Row,tblPayrollSettingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPayrollSettingsRowChanging(Me, New tblPayrollSettingsRowChangeEvent(CType(e.Row,tblPayrollSettingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPayrollSettingsRowDeleted(Me, New tblPayrollSettingsRowChangeEvent(CType(e.Row,tblPayrollSettingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPayrollSettingsRowDeleting(Me, New tblPayrollSettingsRowChangeEvent(CType(e.Row,tblPayrollSettingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblPayrollSettingsRow(ByVal row As tblPayrollSettingsRow)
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
            attribute2.FixedValue = "tblPayrollSettingsDataTable"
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
    Partial Public Class tblSummaryYearDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSummaryYearRow)
        
        Private columnEmployeeCount As Global.System.Data.DataColumn
        
        Private columnSumWages As Global.System.Data.DataColumn
        
        Private columnSumCommisions As Global.System.Data.DataColumn
        
        Private columnSumAllowances As Global.System.Data.DataColumn
        
        Private columnSumTips As Global.System.Data.DataColumn
        
        Private columnSumSocSecTax As Global.System.Data.DataColumn
        
        Private columnSumeMedTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSummaryYear"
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
        Public ReadOnly Property EmployeeCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumWages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumCommisionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCommisions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumAllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumAllowances
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumTips
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumSocSecTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumSocSecTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumeMedTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumeMedTax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSummaryYearRow
            Get
                Return CType(Me.Rows(index),tblSummaryYearRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummaryYearRowChanging As tblSummaryYearRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummaryYearRowChanged As tblSummaryYearRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummaryYearRowDeleting As tblSummaryYearRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSummaryYearRowDeleted As tblSummaryYearRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblSummaryYearRow(ByVal row As tblSummaryYearRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblSummaryYearRow(ByVal EmployeeCount As Integer, ByVal SumWages As Decimal, ByVal SumCommisions As Decimal, ByVal SumAllowances As Decimal, ByVal SumTips As Decimal, ByVal SumSocSecTax As Decimal, ByVal SumeMedTax As Decimal) As tblSummaryYearRow
            Dim rowtblSummaryYearRow As tblSummaryYearRow = CType(Me.NewRow,tblSummaryYearRow)
            Dim columnValuesArray() As Object = New Object() {EmployeeCount, SumWages, SumCommisions, SumAllowances, SumTips, SumSocSecTax, SumeMedTax}
            rowtblSummaryYearRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSummaryYearRow)
            Return rowtblSummaryYearRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSummaryYearDataTable = CType(MyBase.Clone,tblSummaryYearDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSummaryYearDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEmployeeCount = MyBase.Columns("EmployeeCount")
            Me.columnSumWages = MyBase.Columns("SumWages")
            Me.columnSumCommisions = MyBase.Columns("SumCommisions")
            Me.columnSumAllowances = MyBase.Columns("SumAllowances")
            Me.columnSumTips = MyBase.Columns("SumTips")
            Me.columnSumSocSecTax = MyBase.Columns("SumSocSecTax")
            Me.columnSumeMedTax = MyBase.Columns("SumeMedTax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEmployeeCount = New Global.System.Data.DataColumn("EmployeeCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeCount)
            Me.columnSumWages = New Global.System.Data.DataColumn("SumWages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumWages)
            Me.columnSumCommisions = New Global.System.Data.DataColumn("SumCommisions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCommisions)
            Me.columnSumAllowances = New Global.System.Data.DataColumn("SumAllowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumAllowances)
            Me.columnSumTips = New Global.System.Data.DataColumn("SumTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumTips)
            Me.columnSumSocSecTax = New Global.System.Data.DataColumn("SumSocSecTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumSocSecTax)
            Me.columnSumeMedTax = New Global.System.Data.DataColumn("SumeMedTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumeMedTax)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblSummaryYearRow() As tblSummaryYearRow
            Return CType(Me.NewRow,tblSummaryYearRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSummaryYearRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSummaryYearRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSummaryYearRowChanged(Me, New tblSummaryYearRowChangeEvent(CType(e.Row,tblSummaryYearRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSummaryYearRowChanging(Me, New tblSummaryYearRowChangeEvent(CType(e.Row,tblSummaryYearRow), e.Action))
        End Sub
        
    End Class
    
End Class
