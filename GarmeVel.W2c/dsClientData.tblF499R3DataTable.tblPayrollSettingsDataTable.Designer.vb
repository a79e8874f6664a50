Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF499R3DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF499R3Row)
        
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
            attribute2.FixedValue = "tblF499R3DataTable"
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
    Partial Public Class tblPayrollSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayrollSettingsRow)
        
        Private columnEntityID As Global.System.Data.DataColumn
        
        Private columnMaxDisability As Global.System.Data.DataColumn
        
        Private columnMaxStateUnemployment As Global.System.Data.DataColumn
        
        Private columnMaxFederalUnemployment As Global.System.Data.DataColumn
        
        Private columnMaxSocialSecurity As Global.System.Data.DataColumn
        
        Private columnMaxBonus As Global.System.Data.DataColumn
        
        Private columnMaxSocSecTaxWith As Global.System.Data.DataColumn
        
        Private columnMaxCODA As Global.System.Data.DataColumn
        
        Private columnRateDisability_Employee As Global.System.Data.DataColumn
        
        Private columnRateDisability_Employer As Global.System.Data.DataColumn
        
        Private columnRateStateUnemployment_Employer As Global.System.Data.DataColumn
        
        Private columnRateFederalUnemployment_Employer As Global.System.Data.DataColumn
        
        Private columnRateSpecialAssesment_Employer As Global.System.Data.DataColumn
        
        Private columnRateSocialSecurity_Employee As Global.System.Data.DataColumn
        
        Private columnRateSocialSecurity_Employer As Global.System.Data.DataColumn
        
        Private columnRateBonus_Employer As Global.System.Data.DataColumn
        
        Private columnRateMedicare_Employee As Global.System.Data.DataColumn
        
        Private columnRateMedicare_Employer As Global.System.Data.DataColumn
        
        Private columnRateChauffer_Employee As Global.System.Data.DataColumn
        
        Private columnRateChauffer_Employer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPayrollSettings"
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
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxDisabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxDisability
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxStateUnemploymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxStateUnemployment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxFederalUnemploymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFederalUnemployment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxSocialSecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSocialSecurity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxBonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxSocSecTaxWithColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSocSecTaxWith
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxCODAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxCODA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateDisability_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateDisability_Employee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateDisability_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateDisability_Employer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateStateUnemployment_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateStateUnemployment_Employer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateFederalUnemployment_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateFederalUnemployment_Employer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateSpecialAssesment_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSpecialAssesment_Employer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateSocialSecurity_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSocialSecurity_Employee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateSocialSecurity_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSocialSecurity_Employer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateBonus_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateBonus_Employer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateMedicare_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateMedicare_Employee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateMedicare_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateMedicare_Employer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateChauffer_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateChauffer_Employee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RateChauffer_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateChauffer_Employer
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPayrollSettingsRow
            Get
                Return CType(Me.Rows(index),tblPayrollSettingsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayrollSettingsRowChanging As tblPayrollSettingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayrollSettingsRowChanged As tblPayrollSettingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayrollSettingsRowDeleting As tblPayrollSettingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayrollSettingsRowDeleted As tblPayrollSettingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblPayrollSettingsRow(ByVal row As tblPayrollSettingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblPayrollSettingsRow( _
                    ByVal EntityID As Integer,  _
                    ByVal MaxDisability As Decimal,  _
                    ByVal MaxStateUnemployment As Decimal,  _
                    ByVal MaxFederalUnemployment As Decimal,  _
                    ByVal MaxSocialSecurity As Decimal,  _
                    ByVal MaxBonus As Decimal,  _
                    ByVal MaxSocSecTaxWith As Decimal,  _
                    ByVal MaxCODA As Decimal,  _
                    ByVal RateDisability_Employee As Double,  _
                    ByVal RateDisability_Employer As Double,  _
                    ByVal RateStateUnemployment_Employer As Double,  _
                    ByVal RateFederalUnemployment_Employer As Double,  _
                    ByVal RateSpecialAssesment_Employer As Double,  _
                    ByVal RateSocialSecurity_Employee As Double,  _
                    ByVal RateSocialSecurity_Employer As Double,  _
                    ByVal RateBonus_Employer As Double,  _
                    ByVal RateMedicare_Employee As Double,  _
                    ByVal RateMedicare_Employer As Double,  _
                    ByVal RateChauffer_Employee As Double,  _
                    ByVal RateChauffer_Employer As Double) As tblPayrollSettingsRow
            Dim rowtblPayrollSettingsRow As tblPayrollSettingsRow = CType(Me.NewRow,tblPayrollSettingsRow)
            Dim columnValuesArray() As Object = New Object() {EntityID, MaxDisability, MaxStateUnemployment, MaxFederalUnemployment, MaxSocialSecurity, MaxBonus, MaxSocSecTaxWith, MaxCODA, RateDisability_Employee, RateDisability_Employer, RateStateUnemployment_Employer, RateFederalUnemployment_Employer, RateSpecialAssesment_Employer, RateSocialSecurity_Employee, RateSocialSecurity_Employer, RateBonus_Employer, RateMedicare_Employee, RateMedicare_Employer, RateChauffer_Employee, RateChauffer_Employer}
            rowtblPayrollSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPayrollSettingsRow)
            Return rowtblPayrollSettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEntityID(ByVal EntityID As Integer) As tblPayrollSettingsRow
            Return CType(Me.Rows.Find(New Object() {EntityID}),tblPayrollSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPayrollSettingsDataTable = CType(MyBase.Clone,tblPayrollSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPayrollSettingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnMaxDisability = MyBase.Columns("MaxDisability")
            Me.columnMaxStateUnemployment = MyBase.Columns("MaxStateUnemployment")
            Me.columnMaxFederalUnemployment = MyBase.Columns("MaxFederalUnemployment")
            Me.columnMaxSocialSecurity = MyBase.Columns("MaxSocialSecurity")
            Me.columnMaxBonus = MyBase.Columns("MaxBonus")
            Me.columnMaxSocSecTaxWith = MyBase.Columns("MaxSocSecTaxWith")
            Me.columnMaxCODA = MyBase.Columns("MaxCODA")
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
            Me.columnMaxFederalUnemployment = New Global.System.Data.DataColumn("MaxFederalUnemployment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxFederalUnemployment)
            Me.columnMaxSocialSecurity = New Global.System.Data.DataColumn("MaxSocialSecurity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSocialSecurity)
            Me.columnMaxBonus = New Global.System.Data.DataColumn("MaxBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxBonus)
            Me.columnMaxSocSecTaxWith = New Global.System.Data.DataColumn("MaxSocSecTaxWith", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSocSecTaxWith)
            Me.columnMaxCODA = New Global.System.Data.DataColumn("MaxCODA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxCODA)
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
            If (Not (Me.tblPayrollSettingsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPayrollSettingsRowChanged(Me, New tblPayrollSettingsRowChangeEvent(CType(e.Row,tblPayrollSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPayrollSettingsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPayrollSettingsRowChanging(Me, New tblPayrollSettingsRowChangeEvent(CType(e.Row,tblPayrollSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPayrollSettingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPayrollSettingsRowDeleted(Me, New tblPayrollSettingsRowChangeEvent(CType(e.Row,tblPayrollSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPayrollSettingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPayrollSettingsRowDeleting(Me, New tblPayrollSettingsRowChangeEvent(CType(e.Row,tblPayrollSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblPayrollSettingsRow(ByVal row As tblPayrollSettingsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
