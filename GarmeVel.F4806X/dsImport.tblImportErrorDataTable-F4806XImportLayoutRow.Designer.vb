Option Strict Off
Option Explicit On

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
            Me.columnF4806Paid06Flag = New Global.System.Data.DataColumn("F4806Paid06Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid06Flag)
            Me.columnF4806Paid05Flag = New Global.System.Data.DataColumn("F4806Paid05Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid05Flag)
            Me.columnF4806Paid04Flag = New Global.System.Data.DataColumn("F4806Paid04Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid04Flag)
            Me.columnF4806Paid03Flag = New Global.System.Data.DataColumn("F4806Paid03Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid03Flag)
            Me.columnF4806Paid02Flag = New Global.System.Data.DataColumn("F4806Paid02Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid02Flag)
            Me.columnF4806Paid01Flag = New Global.System.Data.DataColumn("F4806Paid01Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid01Flag)
            Me.columnF4806With10Flag = New Global.System.Data.DataColumn("F4806With10Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With10Flag)
            Me.columnF4806With09Flag = New Global.System.Data.DataColumn("F4806With09Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With09Flag)
            Me.columnF4806With08Flag = New Global.System.Data.DataColumn("F4806With08Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With08Flag)
            Me.columnF4806With07Flag = New Global.System.Data.DataColumn("F4806With07Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With07Flag)
            Me.columnF4806With06Flag = New Global.System.Data.DataColumn("F4806With06Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With06Flag)
            Me.columnF4806With05Flag = New Global.System.Data.DataColumn("F4806With05Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With05Flag)
            Me.columnF4806With04Flag = New Global.System.Data.DataColumn("F4806With04Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With04Flag)
            Me.columnF4806With03Flag = New Global.System.Data.DataColumn("F4806With03Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With03Flag)
            Me.columnF4806With02Flag = New Global.System.Data.DataColumn("F4806With02Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With02Flag)
            Me.columnF4806With01Flag = New Global.System.Data.DataColumn("F4806With01Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With01Flag)
            Me.columnF4806Paid10Flag = New Global.System.Data.DataColumn("F4806Paid10Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid10Flag)
            Me.columnF4806Paid09Flag = New Global.System.Data.DataColumn("F4806Paid09Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid09Flag)
            Me.columnF4806Paid08Flag = New Global.System.Data.DataColumn("F4806Paid08Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid08Flag)
            Me.columnF4806Paid07Flag = New Global.System.Data.DataColumn("F4806Paid07Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid07Flag)
            Me.columnLineNumber = New Global.System.Data.DataColumn("LineNumber", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineNumber)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnAmountsFlag = New Global.System.Data.DataColumn("AmountsFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountsFlag)
            Me.columnDuplicateFlag = New Global.System.Data.DataColumn("DuplicateFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuplicateFlag)
            Me.columnCompanyInformationFlag = New Global.System.Data.DataColumn("CompanyInformationFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyInformationFlag)
            Me.columnAmendedDateFlag = New Global.System.Data.DataColumn("AmendedDateFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDateFlag)
            Me.columnF4806Line8AFlag = New Global.System.Data.DataColumn("F4806Line8AFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Line8AFlag)
            Me.columnF4806Line8BFlag = New Global.System.Data.DataColumn("F4806Line8BFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Line8BFlag)
            Me.columnF4806Line8CFlag = New Global.System.Data.DataColumn("F4806Line8CFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Line8CFlag)
            Me.columnF4806Line8DFlag = New Global.System.Data.DataColumn("F4806Line8DFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Line8DFlag)
            Me.columnF4806Line9AFlag = New Global.System.Data.DataColumn("F4806Line9AFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Line9AFlag)
            Me.columnF4806Line9BFlag = New Global.System.Data.DataColumn("F4806Line9BFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Line9BFlag)
            Me.columnF4806Line9CFlag = New Global.System.Data.DataColumn("F4806Line9CFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Line9CFlag)
            Me.columnF4806Line9DFlag = New Global.System.Data.DataColumn("F4806Line9DFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Line9DFlag)
            Me.columnF4806Paid11Flag = New Global.System.Data.DataColumn("F4806Paid11Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806Paid11Flag)
            Me.columnF4806With11Flag = New Global.System.Data.DataColumn("F4806With11Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4806With11Flag)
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
            Me.columnF4806Paid06Flag.Caption = "Column1"
            Me.columnF4806Paid06Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid05Flag.Caption = "Column1"
            Me.columnF4806Paid05Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid04Flag.Caption = "Column1"
            Me.columnF4806Paid04Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid03Flag.Caption = "Column1"
            Me.columnF4806Paid03Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid02Flag.Caption = "Column1"
            Me.columnF4806Paid02Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid01Flag.Caption = "Column1"
            Me.columnF4806Paid01Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With10Flag.Caption = "Column1"
            Me.columnF4806With10Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With09Flag.Caption = "Column1"
            Me.columnF4806With09Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With08Flag.Caption = "Column1"
            Me.columnF4806With08Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With07Flag.Caption = "Column1"
            Me.columnF4806With07Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With06Flag.Caption = "Column1"
            Me.columnF4806With06Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With05Flag.Caption = "Column1"
            Me.columnF4806With05Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With04Flag.Caption = "Column1"
            Me.columnF4806With04Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With03Flag.Caption = "Column1"
            Me.columnF4806With03Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With02Flag.Caption = "Column1"
            Me.columnF4806With02Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With01Flag.Caption = "Column1"
            Me.columnF4806With01Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid10Flag.Caption = "Column1"
            Me.columnF4806Paid10Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid09Flag.Caption = "Column1"
            Me.columnF4806Paid09Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid08Flag.Caption = "Column1"
            Me.columnF4806Paid08Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid07Flag.Caption = "Column1"
            Me.columnF4806Paid07Flag.DefaultValue = CType(false,Boolean)
            Me.columnLineNumber.DefaultValue = CType(0,Short)
            Me.columnAmountsFlag.DefaultValue = CType(false,Boolean)
            Me.columnDuplicateFlag.DefaultValue = CType(false,Boolean)
            Me.columnCompanyInformationFlag.DefaultValue = CType(false,Boolean)
            Me.columnAmendedDateFlag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Line8AFlag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Line8BFlag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Line8CFlag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Line8DFlag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Line9AFlag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Line9BFlag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Line9CFlag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Line9DFlag.DefaultValue = CType(false,Boolean)
            Me.columnF4806Paid11Flag.Caption = "Column1"
            Me.columnF4806Paid11Flag.DefaultValue = CType(false,Boolean)
            Me.columnF4806With11Flag.Caption = "Column1"
            Me.columnF4806With11Flag.DefaultValue = CType(false,Boolean)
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblImportLogRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblImportLog As tblImportLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblImportLog = CType(Me.Table,tblImportLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportID() As Integer
            Get
                Return CType(Me(Me.tabletblImportLog.ImportIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblImportLog.ImportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblImportLog.ImportTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportType' in table 'tblImportLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportLog.ImportTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblImportLog.ImportCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportCount' in table 'tblImportLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportLog.ImportCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblImportLog.ImportDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportDateTime' in table 'tblImportLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportLog.ImportDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblImportLog.ImportTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportTypeNull()
            Me(Me.tabletblImportLog.ImportTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportCountNull() As Boolean
            Return Me.IsNull(Me.tabletblImportLog.ImportCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportCountNull()
            Me(Me.tabletblImportLog.ImportCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblImportLog.ImportDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportDateTimeNull()
            Me(Me.tabletblImportLog.ImportDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class F4806XImportLayoutRow
        Inherits Global.System.Data.DataRow
        
        Private tableF4806XImportLayout As F4806XImportLayoutDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableF4806XImportLayout = CType(Me.Table,F4806XImportLayoutDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfWithholding() As String
            Get
                If Me.IsTypeOfWithholdingNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4806XImportLayout.TypeOfWithholdingColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4806XImportLayout.TypeOfWithholdingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfBusiness() As String
            Get
                If Me.IsTypeOfBusinessNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4806XImportLayout.TypeOfBusinessColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4806XImportLayout.TypeOfBusinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4806XImportLayout.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4806XImportLayout.SocialSecurityNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4806XImportLayout.PayeeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4806XImportLayout.PayeeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4806XImportLayout.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4806XImportLayout.NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
