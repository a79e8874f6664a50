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
            Me.columnF4806Paid11.DefaultValue = CType(0,Decimal)
            Me.columnF4806With11.DefaultValue = CType(0,Decimal)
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF4806XSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblF4806XSummary As tblF4806XSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806XSummary = CType(Me.Table,tblF4806XSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid01' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid02' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid03' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid04' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid05' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid06' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid07' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid08' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid09' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With01' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With02' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With03' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With04' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With05' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With06' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With07' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With08' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With09' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806XSummary.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.EntityIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
