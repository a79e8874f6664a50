Partial Public Class dsImport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblImportErrorDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportErrorRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblImportErrorRowDeleting As tblImportErrorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblImportErrorRowDeleted As tblImportErrorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblImportErrorRow(ByVal row As tblImportErrorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblImportErrorRow( _
                    ByVal FirstNameFlag As Boolean,  _
                    ByVal MiddleNameFlag As Boolean,  _
                    ByVal LastFatherFlag As Boolean,  _
                    ByVal LastMotherFlag As Boolean,  _
                    ByVal SocialSecurityNoFlag As Boolean,  _
                    ByVal SocialSecurityNo As String,  _
                    ByVal Address1Flag As Boolean,  _
                    ByVal Address2Flag As Boolean,  _
                    ByVal CityFlag As Boolean,  _
                    ByVal StateFlag As Boolean,  _
                    ByVal ZipCodeFlag As Boolean,  _
                    ByVal DatePenStartFlag As Boolean,  _
                    ByVal CostPensionAnnuityFlag As Boolean,  _
                    ByVal WagesFlag As Boolean,  _
                    ByVal AllowancesFlag As Boolean,  _
                    ByVal CommissionsFlag As Boolean,  _
                    ByVal TipsFlag As Boolean,  _
                    ByVal ReimbursedExpensesFlag As Boolean,  _
                    ByVal TaxWithheldFlag As Boolean,  _
                    ByVal RetirementFundFlag As Boolean,  _
                    ByVal ContCODAPlansFlag As Boolean,  _
                    ByVal SalActNo324Flag As Boolean,  _
                    ByVal SocSecWagesFlag As Boolean,  _
                    ByVal SocSecTaxWithheldFlag As Boolean,  _
                    ByVal MedWagesTipsFlag As Boolean,  _
                    ByVal MedTaxWithheldFlag As Boolean,  _
                    ByVal SocSecTipsFlag As Boolean,  _
                    ByVal UncSocSecTaxTipsFlag As Boolean,  _
                    ByVal UncMedTaxTipsFlag As Boolean,  _
                    ByVal GroupCodeFlag As Boolean,  _
                    ByVal LineNumber As Short) As tblImportErrorRow
            Dim rowtblImportErrorRow As tblImportErrorRow = CType(Me.NewRow,tblImportErrorRow)
            Dim columnValuesArray() As Object = New Object() {FirstNameFlag, MiddleNameFlag, LastFatherFlag, LastMotherFlag, SocialSecurityNoFlag, SocialSecurityNo, Address1Flag, Address2Flag, CityFlag, StateFlag, ZipCodeFlag, DatePenStartFlag, CostPensionAnnuityFlag, WagesFlag, AllowancesFlag, CommissionsFlag, TipsFlag, ReimbursedExpensesFlag, TaxWithheldFlag, RetirementFundFlag, ContCODAPlansFlag, SalActNo324Flag, SocSecWagesFlag, SocSecTaxWithheldFlag, MedWagesTipsFlag, MedTaxWithheldFlag, SocSecTipsFlag, UncSocSecTaxTipsFlag, UncMedTaxTipsFlag, GroupCodeFlag, LineNumber}
            rowtblImportErrorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblImportErrorRow)
            Return rowtblImportErrorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblImportErrorDataTable = CType(MyBase.Clone,tblImportErrorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblImportErrorDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFirstNameFlag = MyBase.Columns("FirstNameFlag")
            Me.columnMiddleNameFlag = MyBase.Columns("MiddleNameFlag")
            Me.columnLastFatherFlag = MyBase.Columns("LastFatherFlag")
            Me.columnLastMotherFlag = MyBase.Columns("LastMotherFlag")
            Me.columnSocialSecurityNoFlag = MyBase.Columns("SocialSecurityNoFlag")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnAddress1Flag = MyBase.Columns("Address1Flag")
            Me.columnAddress2Flag = MyBase.Columns("Address2Flag")
            Me.columnCityFlag = MyBase.Columns("CityFlag")
            Me.columnStateFlag = MyBase.Columns("StateFlag")
            Me.columnZipCodeFlag = MyBase.Columns("ZipCodeFlag")
            Me.columnDatePenStartFlag = MyBase.Columns("DatePenStartFlag")
            Me.columnCostPensionAnnuityFlag = MyBase.Columns("CostPensionAnnuityFlag")
            Me.columnWagesFlag = MyBase.Columns("WagesFlag")
            Me.columnAllowancesFlag = MyBase.Columns("AllowancesFlag")
            Me.columnCommissionsFlag = MyBase.Columns("CommissionsFlag")
            Me.columnTipsFlag = MyBase.Columns("TipsFlag")
            Me.columnReimbursedExpensesFlag = MyBase.Columns("ReimbursedExpensesFlag")
            Me.columnTaxWithheldFlag = MyBase.Columns("TaxWithheldFlag")
            Me.columnRetirementFundFlag = MyBase.Columns("RetirementFundFlag")
            Me.columnContCODAPlansFlag = MyBase.Columns("ContCODAPlansFlag")
            Me.columnSalActNo324Flag = MyBase.Columns("SalActNo324Flag")
            Me.columnSocSecWagesFlag = MyBase.Columns("SocSecWagesFlag")
            Me.columnSocSecTaxWithheldFlag = MyBase.Columns("SocSecTaxWithheldFlag")
            Me.columnMedWagesTipsFlag = MyBase.Columns("MedWagesTipsFlag")
            Me.columnMedTaxWithheldFlag = MyBase.Columns("MedTaxWithheldFlag")
            Me.columnSocSecTipsFlag = MyBase.Columns("SocSecTipsFlag")
            Me.columnUncSocSecTaxTipsFlag = MyBase.Columns("UncSocSecTaxTipsFlag")
            Me.columnUncMedTaxTipsFlag = MyBase.Columns("UncMedTaxTipsFlag")
            Me.columnGroupCodeFlag = MyBase.Columns("GroupCodeFlag")
            Me.columnLineNumber = MyBase.Columns("LineNumber")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFirstNameFlag = New Global.System.Data.DataColumn("FirstNameFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstNameFlag)
            Me.columnMiddleNameFlag = New Global.System.Data.DataColumn("MiddleNameFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleNameFlag)
            Me.columnLastFatherFlag = New Global.System.Data.DataColumn("LastFatherFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastFatherFlag)
            Me.columnLastMotherFlag = New Global.System.Data.DataColumn("LastMotherFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMotherFlag)
            Me.columnSocialSecurityNoFlag = New Global.System.Data.DataColumn("SocialSecurityNoFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNoFlag)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnAddress1Flag = New Global.System.Data.DataColumn("Address1Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1Flag)
            Me.columnAddress2Flag = New Global.System.Data.DataColumn("Address2Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2Flag)
            Me.columnCityFlag = New Global.System.Data.DataColumn("CityFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityFlag)
            Me.columnStateFlag = New Global.System.Data.DataColumn("StateFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateFlag)
            Me.columnZipCodeFlag = New Global.System.Data.DataColumn("ZipCodeFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeFlag)
            Me.columnDatePenStartFlag = New Global.System.Data.DataColumn("DatePenStartFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatePenStartFlag)
            Me.columnCostPensionAnnuityFlag = New Global.System.Data.DataColumn("CostPensionAnnuityFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostPensionAnnuityFlag)
            Me.columnWagesFlag = New Global.System.Data.DataColumn("WagesFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWagesFlag)
            Me.columnAllowancesFlag = New Global.System.Data.DataColumn("AllowancesFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowancesFlag)
            Me.columnCommissionsFlag = New Global.System.Data.DataColumn("CommissionsFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionsFlag)
            Me.columnTipsFlag = New Global.System.Data.DataColumn("TipsFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipsFlag)
            Me.columnReimbursedExpensesFlag = New Global.System.Data.DataColumn("ReimbursedExpensesFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimbursedExpensesFlag)
            Me.columnTaxWithheldFlag = New Global.System.Data.DataColumn("TaxWithheldFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxWithheldFlag)
            Me.columnRetirementFundFlag = New Global.System.Data.DataColumn("RetirementFundFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetirementFundFlag)
            Me.columnContCODAPlansFlag = New Global.System.Data.DataColumn("ContCODAPlansFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContCODAPlansFlag)
            Me.columnSalActNo324Flag = New Global.System.Data.DataColumn("SalActNo324Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalActNo324Flag)
            Me.columnSocSecWagesFlag = New Global.System.Data.DataColumn("SocSecWagesFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecWagesFlag)
            Me.columnSocSecTaxWithheldFlag = New Global.System.Data.DataColumn("SocSecTaxWithheldFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTaxWithheldFlag)
            Me.columnMedWagesTipsFlag = New Global.System.Data.DataColumn("MedWagesTipsFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedWagesTipsFlag)
            Me.columnMedTaxWithheldFlag = New Global.System.Data.DataColumn("MedTaxWithheldFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedTaxWithheldFlag)
            Me.columnSocSecTipsFlag = New Global.System.Data.DataColumn("SocSecTipsFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTipsFlag)
            Me.columnUncSocSecTaxTipsFlag = New Global.System.Data.DataColumn("UncSocSecTaxTipsFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncSocSecTaxTipsFlag)
            Me.columnUncMedTaxTipsFlag = New Global.System.Data.DataColumn("UncMedTaxTipsFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncMedTaxTipsFlag)
            Me.columnGroupCodeFlag = New Global.System.Data.DataColumn("GroupCodeFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupCodeFlag)
            Me.columnLineNumber = New Global.System.Data.DataColumn("LineNumber", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineNumber)
            Me.columnFirstNameFlag.Caption = "Column1"
            Me.columnFirstNameFlag.DefaultValue = false
            Me.columnMiddleNameFlag.Caption = "Column1"
            Me.columnMiddleNameFlag.DefaultValue = false
            Me.columnLastFatherFlag.Caption = "Column1"
            Me.columnLastFatherFlag.DefaultValue = false
            Me.columnLastMotherFlag.Caption = "Column1"
            Me.columnLastMotherFlag.DefaultValue = false
            Me.columnSocialSecurityNoFlag.Caption = "Column1"
            Me.columnSocialSecurityNoFlag.DefaultValue = false
            Me.columnSocialSecurityNo.Caption = "Column1"
            Me.columnAddress1Flag.Caption = "Column1"
            Me.columnAddress1Flag.DefaultValue = false
            Me.columnAddress2Flag.Caption = "Column1"
            Me.columnAddress2Flag.DefaultValue = false
            Me.columnCityFlag.Caption = "Column1"
            Me.columnCityFlag.DefaultValue = false
            Me.columnStateFlag.Caption = "Column1"
            Me.columnStateFlag.DefaultValue = false
            Me.columnZipCodeFlag.Caption = "Column1"
            Me.columnZipCodeFlag.DefaultValue = false
            Me.columnDatePenStartFlag.Caption = "Column1"
            Me.columnDatePenStartFlag.DefaultValue = false
            Me.columnCostPensionAnnuityFlag.Caption = "Column1"
            Me.columnCostPensionAnnuityFlag.DefaultValue = false
            Me.columnWagesFlag.Caption = "Column1"
            Me.columnWagesFlag.DefaultValue = false
            Me.columnAllowancesFlag.Caption = "Column1"
            Me.columnAllowancesFlag.DefaultValue = false
            Me.columnCommissionsFlag.Caption = "Column1"
            Me.columnCommissionsFlag.DefaultValue = false
            Me.columnTipsFlag.Caption = "Column1"
            Me.columnTipsFlag.DefaultValue = false
            Me.columnReimbursedExpensesFlag.Caption = "Column1"
            Me.columnReimbursedExpensesFlag.DefaultValue = false
            Me.columnTaxWithheldFlag.Caption = "Column1"
            Me.columnTaxWithheldFlag.DefaultValue = false
            Me.columnRetirementFundFlag.Caption = "Column1"
            Me.columnRetirementFundFlag.DefaultValue = false
            Me.columnContCODAPlansFlag.Caption = "Column1"
            Me.columnContCODAPlansFlag.DefaultValue = false
            Me.columnSalActNo324Flag.Caption = "Column1"
            Me.columnSalActNo324Flag.DefaultValue = false
            Me.columnSocSecWagesFlag.Caption = "Column1"
            Me.columnSocSecWagesFlag.DefaultValue = false
            Me.columnSocSecTaxWithheldFlag.Caption = "Column1"
            Me.columnSocSecTaxWithheldFlag.DefaultValue = false
            Me.columnMedWagesTipsFlag.Caption = "Column1"
            Me.columnMedWagesTipsFlag.DefaultValue = false
            Me.columnMedTaxWithheldFlag.Caption = "Column1"
            Me.columnMedTaxWithheldFlag.DefaultValue = false
            Me.columnSocSecTipsFlag.Caption = "Column1"
            Me.columnSocSecTipsFlag.DefaultValue = false
            Me.columnUncSocSecTaxTipsFlag.Caption = "Column1"
            Me.columnUncSocSecTaxTipsFlag.DefaultValue = false
            Me.columnUncMedTaxTipsFlag.Caption = "Column1"
            Me.columnUncMedTaxTipsFlag.DefaultValue = false
            Me.columnGroupCodeFlag.Caption = "Column1"
            Me.columnGroupCodeFlag.DefaultValue = false
            Me.columnLineNumber.DefaultValue = CType(0,Short)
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
            RaiseEvent tblImportErrorRowChanged(Me, New tblImportErrorRowChangeEvent(CType(e.Row,tblImportErrorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblImportErrorRowChanging(Me, New tblImportErrorRowChangeEvent(CType(e.Row,tblImportErrorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblImportErrorRowDeleted(Me, New tblImportErrorRowChangeEvent(CType(e.Row,tblImportErrorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblImportErrorRowDeleting(Me, New tblImportErrorRowChangeEvent(CType(e.Row,tblImportErrorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblImportErrorRow(ByVal row As tblImportErrorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsImport = New dsImport
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblImportErrorDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Public Property ImportID As Integer
            Get
                Return CType(Me(Me.tabletblImportLog.ImportIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblImportLog.ImportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportType As String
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
        Public Property ImportCount As Integer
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
        Public Property ImportDateTime As Date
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
    Partial Public Class F499R2W2ImportLayoutRow
        Inherits Global.System.Data.DataRow
        
        Private tableF499R2W2ImportLayout As F499R2W2ImportLayoutDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableF499R2W2ImportLayout = CType(Me.Table,F499R2W2ImportLayoutDataTable)
        End Sub
        
    End Class
    
End Class
