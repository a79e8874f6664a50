Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMunicipalCodesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMunicipalCodesRow)
        
        Private columnMunID As Global.System.Data.DataColumn
        
        Private columnMunCode As Global.System.Data.DataColumn
        
        Private columnMunName As Global.System.Data.DataColumn
        
        Private columnMunFlag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMunicipalCodesRow
            Get
                Return CType(Me.Rows(index),tblMunicipalCodesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblMunicipalCodesRowChanging As tblMunicipalCodesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblMunicipalCodesRowChanged As tblMunicipalCodesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblMunicipalCodesRowDeleting As tblMunicipalCodesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblMunicipalCodesRowDeleted As tblMunicipalCodesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblMunicipalCodesRow(ByVal row As tblMunicipalCodesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblMunicipalCodesRow(ByVal MunID As String, ByVal MunCode As String, ByVal MunName As String, ByVal MunFlag As String) As tblMunicipalCodesRow
            Dim rowtblMunicipalCodesRow As tblMunicipalCodesRow = CType(Me.NewRow,tblMunicipalCodesRow)
            Dim columnValuesArray() As Object = New Object() {MunID, MunCode, MunName, MunFlag}
            rowtblMunicipalCodesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblMunicipalCodesRow)
            Return rowtblMunicipalCodesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMunicipalCodesDataTable = CType(MyBase.Clone,tblMunicipalCodesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMunicipalCodesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMunID = MyBase.Columns("MunID")
            Me.columnMunCode = MyBase.Columns("MunCode")
            Me.columnMunName = MyBase.Columns("MunName")
            Me.columnMunFlag = MyBase.Columns("MunFlag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMunID = New Global.System.Data.DataColumn("MunID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunID)
            Me.columnMunCode = New Global.System.Data.DataColumn("MunCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunCode)
            Me.columnMunName = New Global.System.Data.DataColumn("MunName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunName)
            Me.columnMunFlag = New Global.System.Data.DataColumn("MunFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunFlag)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblMunicipalCodesRow() As tblMunicipalCodesRow
            Return CType(Me.NewRow,tblMunicipalCodesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMunicipalCodesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMunicipalCodesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblMunicipalCodesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblMunicipalCodesRowChanged(Me, New tblMunicipalCodesRowChangeEvent(CType(e.Row,tblMunicipalCodesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblMunicipalCodesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblMunicipalCodesRowChanging(Me, New tblMunicipalCodesRowChangeEvent(CType(e.Row,tblMunicipalCodesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblMunicipalCodesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblMunicipalCodesRowDeleted(Me, New tblMunicipalCodesRowChangeEvent(CType(e.Row,tblMunicipalCodesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblMunicipalCodesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblMunicipalCodesRowDeleting(Me, New tblMunicipalCodesRowChangeEvent(CType(e.Row,tblMunicipalCodesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblMunicipalCodesRow(ByVal row As tblMunicipalCodesRow)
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
            attribute2.FixedValue = "tblMunicipalCodesDataTable"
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
    Partial Public Class tblF4806B1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblF4806B1 As tblF4806B1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806B1 = CType(Me.Table,tblF4806B1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1ID() As Integer
            Get
                Return CType(Me(Me.tabletblF4806B1.F4806B1IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L08Column) = value
            End Set
        End Property
        
    End Class
    
End Class
