Partial Public Class dsImport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class F4806XImportLayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of F4806XImportLayoutRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTypeOfWithholding = New Global.System.Data.DataColumn("TypeOfWithholding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfWithholding)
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
            Me.columnF4806Paid01 = New Global.System.Data.DataColumn("F4806Paid01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid01)
            Me.columnF4806Paid02 = New Global.System.Data.DataColumn("F4806Paid02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid02)
            Me.columnF4806Paid03 = New Global.System.Data.DataColumn("F4806Paid03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid03)
            Me.columnF4806Paid04 = New Global.System.Data.DataColumn("F4806Paid04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid04)
            Me.columnF4806Paid05 = New Global.System.Data.DataColumn("F4806Paid05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid05)
            Me.columnF4806Paid06 = New Global.System.Data.DataColumn("F4806Paid06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid06)
            Me.columnF4806Paid07 = New Global.System.Data.DataColumn("F4806Paid07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid07)
            Me.columnF4806Paid08 = New Global.System.Data.DataColumn("F4806Paid08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid08)
            Me.columnF4806Paid09 = New Global.System.Data.DataColumn("F4806Paid09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid09)
            Me.columnF4806Paid10 = New Global.System.Data.DataColumn("F4806Paid10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid10)
            Me.columnF4806Paid11 = New Global.System.Data.DataColumn("F4806Paid11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid11)
            Me.columnF4806With01 = New Global.System.Data.DataColumn("F4806With01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With01)
            Me.columnF4806With02 = New Global.System.Data.DataColumn("F4806With02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With02)
            Me.columnF4806With03 = New Global.System.Data.DataColumn("F4806With03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With03)
            Me.columnF4806With04 = New Global.System.Data.DataColumn("F4806With04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With04)
            Me.columnF4806With05 = New Global.System.Data.DataColumn("F4806With05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With05)
            Me.columnF4806With06 = New Global.System.Data.DataColumn("F4806With06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With06)
            Me.columnF4806With07 = New Global.System.Data.DataColumn("F4806With07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With07)
            Me.columnF4806With08 = New Global.System.Data.DataColumn("F4806With08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With08)
            Me.columnF4806With09 = New Global.System.Data.DataColumn("F4806With09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With09)
            Me.columnF4806With10 = New Global.System.Data.DataColumn("F4806With10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With10)
            Me.columnF4806With11 = New Global.System.Data.DataColumn("F4806With11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With11)
            Me.columnF4806Line8 = New Global.System.Data.DataColumn("F4806Line8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Line8)
            Me.columnF4806Line9 = New Global.System.Data.DataColumn("F4806Line9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Line9)
            Me.columnTypeOfWithholding.Caption = "Column1"
            Me.columnTypeOfWithholding.DefaultValue = CType("",String)
            Me.columnTypeOfBusiness.Caption = "Column1"
            Me.columnTypeOfBusiness.DefaultValue = CType("0",String)
            Me.columnSocialSecurityNo.Caption = "Column1"
            Me.columnSocialSecurityNo.DefaultValue = CType("''",String)
            Me.columnPayeeCode.Caption = "Column1"
            Me.columnPayeeCode.DefaultValue = CType("",String)
            Me.columnName.Caption = "Column1"
            Me.columnName.DefaultValue = CType("",String)
            Me.columnPayeeAddress1.Caption = "Column1"
            Me.columnPayeeAddress1.DefaultValue = CType("",String)
            Me.columnPayeeAddress2.Caption = "Column1"
            Me.columnPayeeAddress2.DefaultValue = CType("",String)
            Me.columnPayeeCity.Caption = "Column1"
            Me.columnPayeeCity.DefaultValue = CType("",String)
            Me.columnPayeeState.Caption = "Column1"
            Me.columnPayeeState.DefaultValue = CType("",String)
            Me.columnPayeeZipCode.Caption = "Column1"
            Me.columnPayeeZipCode.DefaultValue = CType("",String)
            Me.columnBankAccountNumber.Caption = "Column1"
            Me.columnBankAccountNumber.DefaultValue = CType("",String)
            Me.columnF4806Paid01.Caption = "Column1"
            Me.columnF4806Paid01.DefaultValue = CType("0",String)
            Me.columnF4806Paid02.Caption = "Column1"
            Me.columnF4806Paid02.DefaultValue = CType("0",String)
            Me.columnF4806Paid03.Caption = "Column1"
            Me.columnF4806Paid03.DefaultValue = CType("0",String)
            Me.columnF4806Paid04.Caption = "Column1"
            Me.columnF4806Paid04.DefaultValue = CType("0",String)
            Me.columnF4806Paid05.Caption = "Column1"
            Me.columnF4806Paid05.DefaultValue = CType("0",String)
            Me.columnF4806Paid06.Caption = "Column1"
            Me.columnF4806Paid06.DefaultValue = CType("0",String)
            Me.columnF4806Paid07.Caption = "Column1"
            Me.columnF4806Paid07.DefaultValue = CType("0",String)
            Me.columnF4806Paid08.Caption = "Column1"
            Me.columnF4806Paid08.DefaultValue = CType("0",String)
            Me.columnF4806Paid09.Caption = "Column1"
            Me.columnF4806Paid09.DefaultValue = CType("0",String)
            Me.columnF4806Paid10.Caption = "Column1"
            Me.columnF4806Paid10.DefaultValue = CType("0",String)
            Me.columnF4806Paid11.Caption = "Column1"
            Me.columnF4806Paid11.DefaultValue = CType("0",String)
            Me.columnF4806With01.Caption = "Column1"
            Me.columnF4806With01.DefaultValue = CType("0",String)
            Me.columnF4806With02.Caption = "Column1"
            Me.columnF4806With02.DefaultValue = CType("0",String)
            Me.columnF4806With03.Caption = "Column1"
            Me.columnF4806With03.DefaultValue = CType("0",String)
            Me.columnF4806With04.Caption = "Column1"
            Me.columnF4806With04.DefaultValue = CType("0",String)
            Me.columnF4806With05.Caption = "Column1"
            Me.columnF4806With05.DefaultValue = CType("0",String)
            Me.columnF4806With06.Caption = "Column1"
            Me.columnF4806With06.DefaultValue = CType("0",String)
            Me.columnF4806With07.Caption = "Column1"
            Me.columnF4806With07.DefaultValue = CType("0",String)
            Me.columnF4806With08.Caption = "Column1"
            Me.columnF4806With08.DefaultValue = CType("0",String)
            Me.columnF4806With09.Caption = "Column1"
            Me.columnF4806With09.DefaultValue = CType("0",String)
            Me.columnF4806With10.Caption = "Column1"
            Me.columnF4806With10.DefaultValue = CType("0",String)
            Me.columnF4806With11.Caption = "Column1"
            Me.columnF4806With11.DefaultValue = CType("0",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewF4806XImportLayoutRow() As F4806XImportLayoutRow
            Return CType(Me.NewRow,F4806XImportLayoutRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New F4806XImportLayoutRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(F4806XImportLayoutRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent F4806XImportLayoutRowChanged(Me, New F4806XImportLayoutRowChangeEvent(CType(e.Row,F4806XImportLayoutRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent F4806XImportLayoutRowChanging(Me, New F4806XImportLayoutRowChangeEvent(CType(e.Row,F4806XImportLayoutRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent F4806XImportLayoutRowDeleted(Me, New F4806XImportLayoutRowChangeEvent(CType(e.Row,F4806XImportLayoutRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent F4806XImportLayoutRowDeleting(Me, New F4806XImportLayoutRowChangeEvent(CType(e.Row,F4806XImportLayoutRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveF4806XImportLayoutRow(ByVal row As F4806XImportLayoutRow)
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
            attribute2.FixedValue = "F4806XImportLayoutDataTable"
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
    Partial Public Class tblImportErrorDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportErrorRow)
        
        Private columnTypeOfWithhldingsFlag As Global.System.Data.DataColumn
        
        Private columnTypeOfBusinessFlag As Global.System.Data.DataColumn
        
        Private columnSocialSecurityNoFlag As Global.System.Data.DataColumn
        
        Private columnPayeeCodeFlag As Global.System.Data.DataColumn
        
        Private columnNameFlag As Global.System.Data.DataColumn
        
        Private columnPayeeAddress1Flag As Global.System.Data.DataColumn
        
        Private columnPayeeAddress2Flag As Global.System.Data.DataColumn
        
        Private columnPayeeCityFlag As Global.System.Data.DataColumn
        
        Private columnPayeeStateFlag As Global.System.Data.DataColumn
        
        Private columnPayeeZipCodeFlag As Global.System.Data.DataColumn
        
        Private columnBankAccountNumberFlag As Global.System.Data.DataColumn
        
        Private columnF4806Paid06Flag As Global.System.Data.DataColumn
        
        Private columnF4806Paid05Flag As Global.System.Data.DataColumn
        
        Private columnF4806Paid04Flag As Global.System.Data.DataColumn
        
        Private columnF4806Paid03Flag As Global.System.Data.DataColumn
        
        Private columnF4806Paid02Flag As Global.System.Data.DataColumn
        
        Private columnF4806Paid01Flag As Global.System.Data.DataColumn
        
        Private columnF4806With10Flag As Global.System.Data.DataColumn
        
        Private columnF4806With09Flag As Global.System.Data.DataColumn
        
        Private columnF4806With08Flag As Global.System.Data.DataColumn
        
        Private columnF4806With07Flag As Global.System.Data.DataColumn
        
        Private columnF4806With06Flag As Global.System.Data.DataColumn
        
        Private columnF4806With05Flag As Global.System.Data.DataColumn
        
        Private columnF4806With04Flag As Global.System.Data.DataColumn
        
        Private columnF4806With03Flag As Global.System.Data.DataColumn
        
        Private columnF4806With02Flag As Global.System.Data.DataColumn
        
        Private columnF4806With01Flag As Global.System.Data.DataColumn
        
        Private columnF4806Paid10Flag As Global.System.Data.DataColumn
        
        Private columnF4806Paid09Flag As Global.System.Data.DataColumn
        
        Private columnF4806Paid08Flag As Global.System.Data.DataColumn
        
        Private columnF4806Paid07Flag As Global.System.Data.DataColumn
        
        Private columnLineNumber As Global.System.Data.DataColumn
        
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        
        Private columnAmountsFlag As Global.System.Data.DataColumn
        
        Private columnDuplicateFlag As Global.System.Data.DataColumn
        
        Private columnCompanyInformationFlag As Global.System.Data.DataColumn
        
        Private columnAmendedDateFlag As Global.System.Data.DataColumn
        
        Private columnF4806Line8AFlag As Global.System.Data.DataColumn
        
        Private columnF4806Line8BFlag As Global.System.Data.DataColumn
        
        Private columnF4806Line8CFlag As Global.System.Data.DataColumn
        
        Private columnF4806Line8DFlag As Global.System.Data.DataColumn
        
        Private columnF4806Line9AFlag As Global.System.Data.DataColumn
        
        Private columnF4806Line9BFlag As Global.System.Data.DataColumn
        
        Private columnF4806Line9CFlag As Global.System.Data.DataColumn
        
        Private columnF4806Line9DFlag As Global.System.Data.DataColumn
        
        Private columnF4806Paid11Flag As Global.System.Data.DataColumn
        
        Private columnF4806With11Flag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblImportError"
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
        Public ReadOnly Property TypeOfWithhldingsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfWithhldingsFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeOfBusinessFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusinessFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SocialSecurityNoFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNoFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeCodeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCodeFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeAddress1FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeAddress2FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeCityFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCityFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeStateFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeStateFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeZipCodeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZipCodeFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankAccountNumberFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccountNumberFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid06FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid06Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid05FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid05Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid04FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid04Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid03FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid03Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid02FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid02Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid01FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid01Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With10FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With10Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With09FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With09Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With08FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With08Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With07FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With07Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With06FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With06Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With05FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With05Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With04FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With04Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With03FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With03Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With02FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With02Flag
            End Get
        End Property
        
    End Class
    
End Class
