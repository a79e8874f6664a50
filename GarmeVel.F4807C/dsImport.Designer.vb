Partial Public Class dsImport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblImportErrorDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportErrorRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTypeOfWithhldingsFlag = New Global.System.Data.DataColumn("TypeOfWithhldingsFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfWithhldingsFlag)
            Me.columnTypeOfBusinessFlag = New Global.System.Data.DataColumn("TypeOfBusinessFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusinessFlag)
            Me.columnSocialSecurityNoFlag = New Global.System.Data.DataColumn("SocialSecurityNoFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNoFlag)
            Me.columnPayeeCodeFlag = New Global.System.Data.DataColumn("PayeeCodeFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCodeFlag)
            Me.columnNameFlag = New Global.System.Data.DataColumn("NameFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameFlag)
            Me.columnPayeeAddress1Flag = New Global.System.Data.DataColumn("PayeeAddress1Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1Flag)
            Me.columnPayeeAddress2Flag = New Global.System.Data.DataColumn("PayeeAddress2Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress2Flag)
            Me.columnPayeeCityFlag = New Global.System.Data.DataColumn("PayeeCityFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCityFlag)
            Me.columnPayeeStateFlag = New Global.System.Data.DataColumn("PayeeStateFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeStateFlag)
            Me.columnPayeeZipCodeFlag = New Global.System.Data.DataColumn("PayeeZipCodeFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZipCodeFlag)
            Me.columnBankAccountNumberFlag = New Global.System.Data.DataColumn("BankAccountNumberFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccountNumberFlag)
            Me.columnoptFormDistFlag = New Global.System.Data.DataColumn("optFormDistFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFormDistFlag)
            Me.columnoptPlanFlag = New Global.System.Data.DataColumn("optPlanFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptPlanFlag)
            Me.columnPaid1Flag = New Global.System.Data.DataColumn("Paid1Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid1Flag)
            Me.columnPaid2Flag = New Global.System.Data.DataColumn("Paid2Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid2Flag)
            Me.columnPaid3Flag = New Global.System.Data.DataColumn("Paid3Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid3Flag)
            Me.columnPaid4Flag = New Global.System.Data.DataColumn("Paid4Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid4Flag)
            Me.columnPaid5Flag = New Global.System.Data.DataColumn("Paid5Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid5Flag)
            Me.columnPaid6Flag = New Global.System.Data.DataColumn("Paid6Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid6Flag)
            Me.columnPaid7Flag = New Global.System.Data.DataColumn("Paid7Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid7Flag)
            Me.columnPaid8Flag = New Global.System.Data.DataColumn("Paid8Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid8Flag)
            Me.columnPaid9Flag = New Global.System.Data.DataColumn("Paid9Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid9Flag)
            Me.columnPaid10Flag = New Global.System.Data.DataColumn("Paid10Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid10Flag)
            Me.columnPaid11Flag = New Global.System.Data.DataColumn("Paid11Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid11Flag)
            Me.columnPaid12Flag = New Global.System.Data.DataColumn("Paid12Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid12Flag)
            Me.columnPaid13Flag = New Global.System.Data.DataColumn("Paid13Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid13Flag)
            Me.columnPaid14Flag = New Global.System.Data.DataColumn("Paid14Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid14Flag)
            Me.columnPaid15AFlag = New Global.System.Data.DataColumn("Paid15AFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15AFlag)
            Me.columnPaid15BFlag = New Global.System.Data.DataColumn("Paid15BFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15BFlag)
            Me.columnPaid15CFlag = New Global.System.Data.DataColumn("Paid15CFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15CFlag)
            Me.columnPaid15DFlag = New Global.System.Data.DataColumn("Paid15DFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15DFlag)
            Me.columnPaid15EFlag = New Global.System.Data.DataColumn("Paid15EFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15EFlag)
            Me.columnDistributionCodeFlag = New Global.System.Data.DataColumn("DistributionCodeFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionCodeFlag)
            Me.columnLineNumber = New Global.System.Data.DataColumn("LineNumber", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineNumber)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnAmountsFlag = New Global.System.Data.DataColumn("AmountsFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountsFlag)
            Me.columnDuplicateFlag = New Global.System.Data.DataColumn("DuplicateFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuplicateFlag)
            Me.columnAmendedDateFlag = New Global.System.Data.DataColumn("AmendedDateFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDateFlag)
            Me.columnB1 = New Global.System.Data.DataColumn("B1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB1)
            Me.columnTypeOfWithhldingsFlag.Caption = "Column1"
            Me.columnTypeOfWithhldingsFlag.DefaultValue = CType(false,Boolean)
            Me.columnTypeOfBusinessFlag.Caption = "Column1"
            Me.columnTypeOfBusinessFlag.DefaultValue = CType(false,Boolean)
            Me.columnSocialSecurityNoFlag.Caption = "Column1"
            Me.columnSocialSecurityNoFlag.DefaultValue = CType(false,Boolean)
            Me.columnPayeeCodeFlag.Caption = "Column1"
            Me.columnPayeeCodeFlag.DefaultValue = CType(false,Boolean)
            Me.columnNameFlag.Caption = "Column1"
            Me.columnNameFlag.DefaultValue = CType(false,Boolean)
            Me.columnPayeeAddress1Flag.Caption = "Column1"
            Me.columnPayeeAddress1Flag.DefaultValue = CType(false,Boolean)
            Me.columnPayeeAddress2Flag.Caption = "Column1"
            Me.columnPayeeAddress2Flag.DefaultValue = CType(false,Boolean)
            Me.columnPayeeCityFlag.Caption = "Column1"
            Me.columnPayeeCityFlag.DefaultValue = CType(false,Boolean)
            Me.columnPayeeStateFlag.Caption = "Column1"
            Me.columnPayeeStateFlag.DefaultValue = CType(false,Boolean)
            Me.columnPayeeZipCodeFlag.Caption = "Column1"
            Me.columnPayeeZipCodeFlag.DefaultValue = CType(false,Boolean)
            Me.columnBankAccountNumberFlag.Caption = "Column1"
            Me.columnBankAccountNumberFlag.DefaultValue = CType(false,Boolean)
            Me.columnoptFormDistFlag.DefaultValue = CType(false,Boolean)
            Me.columnoptPlanFlag.DefaultValue = CType(false,Boolean)
            Me.columnPaid1Flag.Caption = "Column1"
            Me.columnPaid1Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid2Flag.Caption = "Column1"
            Me.columnPaid2Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid3Flag.Caption = "Column1"
            Me.columnPaid3Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid4Flag.Caption = "Column1"
            Me.columnPaid4Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid5Flag.Caption = "Column1"
            Me.columnPaid5Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid6Flag.Caption = "Column1"
            Me.columnPaid6Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid7Flag.Caption = "Column1"
            Me.columnPaid7Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid8Flag.Caption = "Column1"
            Me.columnPaid8Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid9Flag.Caption = "Column1"
            Me.columnPaid9Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid10Flag.Caption = "Column1"
            Me.columnPaid10Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid11Flag.Caption = "Column1"
            Me.columnPaid11Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid12Flag.Caption = "Column1"
            Me.columnPaid12Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid13Flag.Caption = "Column1"
            Me.columnPaid13Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid14Flag.Caption = "Column1"
            Me.columnPaid14Flag.DefaultValue = CType(false,Boolean)
            Me.columnPaid15AFlag.Caption = "Column1"
            Me.columnPaid15AFlag.DefaultValue = CType(false,Boolean)
            Me.columnPaid15BFlag.Caption = "Column1"
            Me.columnPaid15BFlag.DefaultValue = CType(false,Boolean)
            Me.columnPaid15CFlag.Caption = "Column1"
            Me.columnPaid15CFlag.DefaultValue = CType(false,Boolean)
            Me.columnPaid15DFlag.Caption = "Column1"
            Me.columnPaid15DFlag.DefaultValue = CType(false,Boolean)
            Me.columnPaid15EFlag.Caption = "Column1"
            Me.columnPaid15EFlag.DefaultValue = CType(false,Boolean)
            Me.columnDistributionCodeFlag.Caption = "Column1"
            Me.columnDistributionCodeFlag.DefaultValue = CType(false,Boolean)
            Me.columnLineNumber.DefaultValue = CType(0,Short)
            Me.columnAmountsFlag.DefaultValue = CType(false,Boolean)
            Me.columnDuplicateFlag.DefaultValue = CType(false,Boolean)
            Me.columnAmendedDateFlag.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblImportErrorRow() As tblImportErrorRow
            Return CType(Me.NewRow,tblImportErrorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblImportErrorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblImportErrorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblImportErrorRowChangedEvent) Is Nothing) Then
                RaiseEvent tblImportErrorRowChanged(Me, New tblImportErrorRowChangeEvent(CType(e.Row,tblImportErrorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblImportErrorRowChangingEvent) Is Nothing) Then
                RaiseEvent tblImportErrorRowChanging(Me, New tblImportErrorRowChangeEvent(CType(e.Row,tblImportErrorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblImportErrorRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblImportErrorRowDeleted(Me, New tblImportErrorRowChangeEvent(CType(e.Row,tblImportErrorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblImportErrorRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblImportErrorRowDeleting(Me, New tblImportErrorRowChangeEvent(CType(e.Row,tblImportErrorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblImportErrorRow(ByVal row As tblImportErrorRow)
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
            attribute2.FixedValue = "tblImportErrorDataTable"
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
    Partial Public Class F4807CImportLayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of F4807CImportLayoutRow)
        
        Private columnTypeOfWithhlding As Global.System.Data.DataColumn
        
        Private columnTypeOfBusiness As Global.System.Data.DataColumn
        
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        
        Private columnPayeeCode As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnPayeeAddress1 As Global.System.Data.DataColumn
        
        Private columnPayeeAddress2 As Global.System.Data.DataColumn
        
        Private columnPayeeCity As Global.System.Data.DataColumn
        
        Private columnPayeeState As Global.System.Data.DataColumn
        
        Private columnPayeeZipCode As Global.System.Data.DataColumn
        
        Private columnBankAccountNumber As Global.System.Data.DataColumn
        
        Private columnTypeOfFormDist As Global.System.Data.DataColumn
        
        Private columnTypeOfPlan As Global.System.Data.DataColumn
        
        Private columnPaid1 As Global.System.Data.DataColumn
        
        Private columnPaid2 As Global.System.Data.DataColumn
        
        Private columnPaid3 As Global.System.Data.DataColumn
        
        Private columnPaid4 As Global.System.Data.DataColumn
        
        Private columnPaid5 As Global.System.Data.DataColumn
        
        Private columnPaid6 As Global.System.Data.DataColumn
        
        Private columnPaid7 As Global.System.Data.DataColumn
        
        Private columnPaid8 As Global.System.Data.DataColumn
        
        Private columnPaid9 As Global.System.Data.DataColumn
        
        Private columnPaid10 As Global.System.Data.DataColumn
        
        Private columnPaid11 As Global.System.Data.DataColumn
        
        Private columnPaid12 As Global.System.Data.DataColumn
        
        Private columnPaid13 As Global.System.Data.DataColumn
        
        Private columnPaid14 As Global.System.Data.DataColumn
        
        Private columnPaid15A As Global.System.Data.DataColumn
        
        Private columnPaid15B As Global.System.Data.DataColumn
        
        Private columnPaid15C As Global.System.Data.DataColumn
        
        Private columnPaid15D As Global.System.Data.DataColumn
        
        Private columnDistributionCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "F4807CImportLayout"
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
        Public ReadOnly Property TypeOfWithhldingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfWithhlding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayeeZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZipCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankAccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccountNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeOfFormDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfFormDist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeOfPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid3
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
        Public ReadOnly Property Paid7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid7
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
        Public ReadOnly Property Paid9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid9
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
        Public ReadOnly Property Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid12
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event F4807CImportLayoutRowChanging As F4807CImportLayoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event F4807CImportLayoutRowChanged As F4807CImportLayoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event F4807CImportLayoutRowDeleting As F4807CImportLayoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event F4807CImportLayoutRowDeleted As F4807CImportLayoutRowChangeEventHandler
        
    End Class
    
End Class
