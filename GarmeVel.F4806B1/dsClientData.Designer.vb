Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClientData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Private tabletblF4806B1 As tblF4806B1DataTable
    
    Private tabletblForms As tblFormsDataTable
    
    Private tabletblRptF4806B1 As tblRptF4806B1DataTable
    
    Private tabletblBasicInfo As tblBasicInfoDataTable
    
    Private tabletblElectronicFilingLog As tblElectronicFilingLogDataTable
    
    Private tabletblEfileLogFiller As tblEfileLogFillerDataTable
    
    Private tabletblF4806XEF As tblF4806XEFDataTable
    
    Private tabletblF4806XcEF As tblF4806XcEFDataTable
    
    Private tabletblF4806XAll As tblF4806XAllDataTable
    
    Private tabletblF4806XcAll As tblF4806XcAllDataTable
    
    Private tabletblF4806BEFDate As tblF4806BEFDateDataTable
    
    Private tabletblF4806BCEFDate As tblF4806BCEFDateDataTable
    
    Private tabletblMunicipalCodes As tblMunicipalCodesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblF4806B1")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806B1DataTable(ds.Tables("tblF4806B1")))
            End If
            If (Not (ds.Tables("tblForms")) Is Nothing) Then
                MyBase.Tables.Add(New tblFormsDataTable(ds.Tables("tblForms")))
            End If
            If (Not (ds.Tables("tblRptF4806B1")) Is Nothing) Then
                MyBase.Tables.Add(New tblRptF4806B1DataTable(ds.Tables("tblRptF4806B1")))
            End If
            If (Not (ds.Tables("tblBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfoDataTable(ds.Tables("tblBasicInfo")))
            End If
            If (Not (ds.Tables("tblElectronicFilingLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblElectronicFilingLogDataTable(ds.Tables("tblElectronicFilingLog")))
            End If
            If (Not (ds.Tables("tblEfileLogFiller")) Is Nothing) Then
                MyBase.Tables.Add(New tblEfileLogFillerDataTable(ds.Tables("tblEfileLogFiller")))
            End If
            If (Not (ds.Tables("tblF4806XEF")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XEFDataTable(ds.Tables("tblF4806XEF")))
            End If
            If (Not (ds.Tables("tblF4806XcEF")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XcEFDataTable(ds.Tables("tblF4806XcEF")))
            End If
            If (Not (ds.Tables("tblF4806XAll")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XAllDataTable(ds.Tables("tblF4806XAll")))
            End If
            If (Not (ds.Tables("tblF4806XcAll")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XcAllDataTable(ds.Tables("tblF4806XcAll")))
            End If
            If (Not (ds.Tables("tblF4806BEFDate")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806BEFDateDataTable(ds.Tables("tblF4806BEFDate")))
            End If
            If (Not (ds.Tables("tblF4806BCEFDate")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806BCEFDateDataTable(ds.Tables("tblF4806BCEFDate")))
            End If
            If (Not (ds.Tables("tblMunicipalCodes")) Is Nothing) Then
                MyBase.Tables.Add(New tblMunicipalCodesDataTable(ds.Tables("tblMunicipalCodes")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4806B1() As tblF4806B1DataTable
        Get
            Return Me.tabletblF4806B1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblForms() As tblFormsDataTable
        Get
            Return Me.tabletblForms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblRptF4806B1() As tblRptF4806B1DataTable
        Get
            Return Me.tabletblRptF4806B1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBasicInfo() As tblBasicInfoDataTable
        Get
            Return Me.tabletblBasicInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblElectronicFilingLog() As tblElectronicFilingLogDataTable
        Get
            Return Me.tabletblElectronicFilingLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEfileLogFiller() As tblEfileLogFillerDataTable
        Get
            Return Me.tabletblEfileLogFiller
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4806XEF() As tblF4806XEFDataTable
        Get
            Return Me.tabletblF4806XEF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4806XcEF() As tblF4806XcEFDataTable
        Get
            Return Me.tabletblF4806XcEF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4806XAll() As tblF4806XAllDataTable
        Get
            Return Me.tabletblF4806XAll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4806XcAll() As tblF4806XcAllDataTable
        Get
            Return Me.tabletblF4806XcAll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4806BEFDate() As tblF4806BEFDateDataTable
        Get
            Return Me.tabletblF4806BEFDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4806BCEFDate() As tblF4806BCEFDateDataTable
        Get
            Return Me.tabletblF4806BCEFDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMunicipalCodes() As tblMunicipalCodesDataTable
        Get
            Return Me.tabletblMunicipalCodes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsClientData = CType(MyBase.Clone,dsClientData)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblF4806B1")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806B1DataTable(ds.Tables("tblF4806B1")))
            End If
            If (Not (ds.Tables("tblForms")) Is Nothing) Then
                MyBase.Tables.Add(New tblFormsDataTable(ds.Tables("tblForms")))
            End If
            If (Not (ds.Tables("tblRptF4806B1")) Is Nothing) Then
                MyBase.Tables.Add(New tblRptF4806B1DataTable(ds.Tables("tblRptF4806B1")))
            End If
            If (Not (ds.Tables("tblBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfoDataTable(ds.Tables("tblBasicInfo")))
            End If
            If (Not (ds.Tables("tblElectronicFilingLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblElectronicFilingLogDataTable(ds.Tables("tblElectronicFilingLog")))
            End If
            If (Not (ds.Tables("tblEfileLogFiller")) Is Nothing) Then
                MyBase.Tables.Add(New tblEfileLogFillerDataTable(ds.Tables("tblEfileLogFiller")))
            End If
            If (Not (ds.Tables("tblF4806XEF")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XEFDataTable(ds.Tables("tblF4806XEF")))
            End If
            If (Not (ds.Tables("tblF4806XcEF")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XcEFDataTable(ds.Tables("tblF4806XcEF")))
            End If
            If (Not (ds.Tables("tblF4806XAll")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XAllDataTable(ds.Tables("tblF4806XAll")))
            End If
            If (Not (ds.Tables("tblF4806XcAll")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XcAllDataTable(ds.Tables("tblF4806XcAll")))
            End If
            If (Not (ds.Tables("tblF4806BEFDate")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806BEFDateDataTable(ds.Tables("tblF4806BEFDate")))
            End If
            If (Not (ds.Tables("tblF4806BCEFDate")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806BCEFDateDataTable(ds.Tables("tblF4806BCEFDate")))
            End If
            If (Not (ds.Tables("tblMunicipalCodes")) Is Nothing) Then
                MyBase.Tables.Add(New tblMunicipalCodesDataTable(ds.Tables("tblMunicipalCodes")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblF4806B1 = CType(MyBase.Tables("tblF4806B1"),tblF4806B1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806B1) Is Nothing) Then
                Me.tabletblF4806B1.InitVars
            End If
        End If
        Me.tabletblForms = CType(MyBase.Tables("tblForms"),tblFormsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblForms) Is Nothing) Then
                Me.tabletblForms.InitVars
            End If
        End If
        Me.tabletblRptF4806B1 = CType(MyBase.Tables("tblRptF4806B1"),tblRptF4806B1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRptF4806B1) Is Nothing) Then
                Me.tabletblRptF4806B1.InitVars
            End If
        End If
        Me.tabletblBasicInfo = CType(MyBase.Tables("tblBasicInfo"),tblBasicInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBasicInfo) Is Nothing) Then
                Me.tabletblBasicInfo.InitVars
            End If
        End If
        Me.tabletblElectronicFilingLog = CType(MyBase.Tables("tblElectronicFilingLog"),tblElectronicFilingLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblElectronicFilingLog) Is Nothing) Then
                Me.tabletblElectronicFilingLog.InitVars
            End If
        End If
        Me.tabletblEfileLogFiller = CType(MyBase.Tables("tblEfileLogFiller"),tblEfileLogFillerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEfileLogFiller) Is Nothing) Then
                Me.tabletblEfileLogFiller.InitVars
            End If
        End If
        Me.tabletblF4806XEF = CType(MyBase.Tables("tblF4806XEF"),tblF4806XEFDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806XEF) Is Nothing) Then
                Me.tabletblF4806XEF.InitVars
            End If
        End If
        Me.tabletblF4806XcEF = CType(MyBase.Tables("tblF4806XcEF"),tblF4806XcEFDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806XcEF) Is Nothing) Then
                Me.tabletblF4806XcEF.InitVars
            End If
        End If
        Me.tabletblF4806XAll = CType(MyBase.Tables("tblF4806XAll"),tblF4806XAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806XAll) Is Nothing) Then
                Me.tabletblF4806XAll.InitVars
            End If
        End If
        Me.tabletblF4806XcAll = CType(MyBase.Tables("tblF4806XcAll"),tblF4806XcAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806XcAll) Is Nothing) Then
                Me.tabletblF4806XcAll.InitVars
            End If
        End If
        Me.tabletblF4806BEFDate = CType(MyBase.Tables("tblF4806BEFDate"),tblF4806BEFDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806BEFDate) Is Nothing) Then
                Me.tabletblF4806BEFDate.InitVars
            End If
        End If
        Me.tabletblF4806BCEFDate = CType(MyBase.Tables("tblF4806BCEFDate"),tblF4806BCEFDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806BCEFDate) Is Nothing) Then
                Me.tabletblF4806BCEFDate.InitVars
            End If
        End If
        Me.tabletblMunicipalCodes = CType(MyBase.Tables("tblMunicipalCodes"),tblMunicipalCodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMunicipalCodes) Is Nothing) Then
                Me.tabletblMunicipalCodes.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsClientData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsClientData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblF4806B1 = New tblF4806B1DataTable
        MyBase.Tables.Add(Me.tabletblF4806B1)
        Me.tabletblForms = New tblFormsDataTable
        MyBase.Tables.Add(Me.tabletblForms)
        Me.tabletblRptF4806B1 = New tblRptF4806B1DataTable(false)
        MyBase.Tables.Add(Me.tabletblRptF4806B1)
        Me.tabletblBasicInfo = New tblBasicInfoDataTable
        MyBase.Tables.Add(Me.tabletblBasicInfo)
        Me.tabletblElectronicFilingLog = New tblElectronicFilingLogDataTable
        MyBase.Tables.Add(Me.tabletblElectronicFilingLog)
        Me.tabletblEfileLogFiller = New tblEfileLogFillerDataTable
        MyBase.Tables.Add(Me.tabletblEfileLogFiller)
        Me.tabletblF4806XEF = New tblF4806XEFDataTable
        MyBase.Tables.Add(Me.tabletblF4806XEF)
        Me.tabletblF4806XcEF = New tblF4806XcEFDataTable
        MyBase.Tables.Add(Me.tabletblF4806XcEF)
        Me.tabletblF4806XAll = New tblF4806XAllDataTable
        MyBase.Tables.Add(Me.tabletblF4806XAll)
        Me.tabletblF4806XcAll = New tblF4806XcAllDataTable
        MyBase.Tables.Add(Me.tabletblF4806XcAll)
        Me.tabletblF4806BEFDate = New tblF4806BEFDateDataTable
        MyBase.Tables.Add(Me.tabletblF4806BEFDate)
        Me.tabletblF4806BCEFDate = New tblF4806BCEFDateDataTable
        MyBase.Tables.Add(Me.tabletblF4806BCEFDate)
        Me.tabletblMunicipalCodes = New tblMunicipalCodesDataTable
        MyBase.Tables.Add(Me.tabletblMunicipalCodes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806B1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblForms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblRptF4806B1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBasicInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblElectronicFilingLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblEfileLogFiller() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806XEF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806XcEF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806XAll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806XcAll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806BEFDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806BCEFDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMunicipalCodes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
