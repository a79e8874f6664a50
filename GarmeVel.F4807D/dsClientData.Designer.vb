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
    
    Private tabletblF4807D As tblF4807DDataTable
    
    Private tabletblControlNumbers As tblControlNumbersDataTable
    
    Private tabletblPayees As tblPayeesDataTable
    
    Private tabletblSortSettings As tblSortSettingsDataTable
    
    Private tabletblBasicInfo As tblBasicInfoDataTable
    
    Private tabletblElectronicFiling As tblElectronicFilingDataTable
    
    Private tabletblF4807DGridView As tblF4807DGridViewDataTable
    
    Private tabletblF4807Dc As tblF4807DcDataTable
    
    Private tabletblF4807D_NoCorr As tblF4807D_NoCorrDataTable
    
    Private tabletblSummary As tblSummaryDataTable
    
    Private tabletblRptF4807D As tblRptF4807DDataTable
    
    Private tabletblSortSettingsTemp As tblSortSettingsTempDataTable
    
    Private tableCNtoAssignDT As CNtoAssignDTDataTable
    
    Private tableFormTypes As FormTypesDataTable
    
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
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblF4807D")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4807DDataTable(ds.Tables("tblF4807D")))
            End If
            If (Not (ds.Tables("tblControlNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New tblControlNumbersDataTable(ds.Tables("tblControlNumbers")))
            End If
            If (Not (ds.Tables("tblPayees")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayeesDataTable(ds.Tables("tblPayees")))
            End If
            If (Not (ds.Tables("tblSortSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsDataTable(ds.Tables("tblSortSettings")))
            End If
            If (Not (ds.Tables("tblBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfoDataTable(ds.Tables("tblBasicInfo")))
            End If
            If (Not (ds.Tables("tblElectronicFiling")) Is Nothing) Then
                MyBase.Tables.Add(New tblElectronicFilingDataTable(ds.Tables("tblElectronicFiling")))
            End If
            If (Not (ds.Tables("tblF4807DGridView")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4807DGridViewDataTable(ds.Tables("tblF4807DGridView")))
            End If
            If (Not (ds.Tables("tblF4807Dc")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4807DcDataTable(ds.Tables("tblF4807Dc")))
            End If
            If (Not (ds.Tables("tblF4807D_NoCorr")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4807D_NoCorrDataTable(ds.Tables("tblF4807D_NoCorr")))
            End If
            If (Not (ds.Tables("tblSummary")) Is Nothing) Then
                MyBase.Tables.Add(New tblSummaryDataTable(ds.Tables("tblSummary")))
            End If
            If (Not (ds.Tables("tblRptF4807D")) Is Nothing) Then
                MyBase.Tables.Add(New tblRptF4807DDataTable(ds.Tables("tblRptF4807D")))
            End If
            If (Not (ds.Tables("tblSortSettingsTemp")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsTempDataTable(ds.Tables("tblSortSettingsTemp")))
            End If
            If (Not (ds.Tables("CNtoAssignDT")) Is Nothing) Then
                MyBase.Tables.Add(New CNtoAssignDTDataTable(ds.Tables("CNtoAssignDT")))
            End If
            If (Not (ds.Tables("FormTypes")) Is Nothing) Then
                MyBase.Tables.Add(New FormTypesDataTable(ds.Tables("FormTypes")))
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
    Public ReadOnly Property tblF4807D() As tblF4807DDataTable
        Get
            Return Me.tabletblF4807D
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblControlNumbers() As tblControlNumbersDataTable
        Get
            Return Me.tabletblControlNumbers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPayees() As tblPayeesDataTable
        Get
            Return Me.tabletblPayees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSortSettings() As tblSortSettingsDataTable
        Get
            Return Me.tabletblSortSettings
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
    Public ReadOnly Property tblElectronicFiling() As tblElectronicFilingDataTable
        Get
            Return Me.tabletblElectronicFiling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4807DGridView() As tblF4807DGridViewDataTable
        Get
            Return Me.tabletblF4807DGridView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4807Dc() As tblF4807DcDataTable
        Get
            Return Me.tabletblF4807Dc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4807D_NoCorr() As tblF4807D_NoCorrDataTable
        Get
            Return Me.tabletblF4807D_NoCorr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSummary() As tblSummaryDataTable
        Get
            Return Me.tabletblSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblRptF4807D() As tblRptF4807DDataTable
        Get
            Return Me.tabletblRptF4807D
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSortSettingsTemp() As tblSortSettingsTempDataTable
        Get
            Return Me.tabletblSortSettingsTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CNtoAssignDT() As CNtoAssignDTDataTable
        Get
            Return Me.tableCNtoAssignDT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FormTypes() As FormTypesDataTable
        Get
            Return Me.tableFormTypes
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblF4807D")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4807DDataTable(ds.Tables("tblF4807D")))
            End If
            If (Not (ds.Tables("tblControlNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New tblControlNumbersDataTable(ds.Tables("tblControlNumbers")))
            End If
            If (Not (ds.Tables("tblPayees")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayeesDataTable(ds.Tables("tblPayees")))
            End If
            If (Not (ds.Tables("tblSortSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsDataTable(ds.Tables("tblSortSettings")))
            End If
            If (Not (ds.Tables("tblBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfoDataTable(ds.Tables("tblBasicInfo")))
            End If
            If (Not (ds.Tables("tblElectronicFiling")) Is Nothing) Then
                MyBase.Tables.Add(New tblElectronicFilingDataTable(ds.Tables("tblElectronicFiling")))
            End If
            If (Not (ds.Tables("tblF4807DGridView")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4807DGridViewDataTable(ds.Tables("tblF4807DGridView")))
            End If
            If (Not (ds.Tables("tblF4807Dc")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4807DcDataTable(ds.Tables("tblF4807Dc")))
            End If
            If (Not (ds.Tables("tblF4807D_NoCorr")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4807D_NoCorrDataTable(ds.Tables("tblF4807D_NoCorr")))
            End If
            If (Not (ds.Tables("tblSummary")) Is Nothing) Then
                MyBase.Tables.Add(New tblSummaryDataTable(ds.Tables("tblSummary")))
            End If
            If (Not (ds.Tables("tblRptF4807D")) Is Nothing) Then
                MyBase.Tables.Add(New tblRptF4807DDataTable(ds.Tables("tblRptF4807D")))
            End If
            If (Not (ds.Tables("tblSortSettingsTemp")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsTempDataTable(ds.Tables("tblSortSettingsTemp")))
            End If
            If (Not (ds.Tables("CNtoAssignDT")) Is Nothing) Then
                MyBase.Tables.Add(New CNtoAssignDTDataTable(ds.Tables("CNtoAssignDT")))
            End If
            If (Not (ds.Tables("FormTypes")) Is Nothing) Then
                MyBase.Tables.Add(New FormTypesDataTable(ds.Tables("FormTypes")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tabletblF4807D = CType(MyBase.Tables("tblF4807D"),tblF4807DDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4807D) Is Nothing) Then
                Me.tabletblF4807D.InitVars
            End If
        End If
        Me.tabletblControlNumbers = CType(MyBase.Tables("tblControlNumbers"),tblControlNumbersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblControlNumbers) Is Nothing) Then
                Me.tabletblControlNumbers.InitVars
            End If
        End If
        Me.tabletblPayees = CType(MyBase.Tables("tblPayees"),tblPayeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPayees) Is Nothing) Then
                Me.tabletblPayees.InitVars
            End If
        End If
        Me.tabletblSortSettings = CType(MyBase.Tables("tblSortSettings"),tblSortSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSortSettings) Is Nothing) Then
                Me.tabletblSortSettings.InitVars
            End If
        End If
        Me.tabletblBasicInfo = CType(MyBase.Tables("tblBasicInfo"),tblBasicInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBasicInfo) Is Nothing) Then
                Me.tabletblBasicInfo.InitVars
            End If
        End If
        Me.tabletblElectronicFiling = CType(MyBase.Tables("tblElectronicFiling"),tblElectronicFilingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblElectronicFiling) Is Nothing) Then
                Me.tabletblElectronicFiling.InitVars
            End If
        End If
        Me.tabletblF4807DGridView = CType(MyBase.Tables("tblF4807DGridView"),tblF4807DGridViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4807DGridView) Is Nothing) Then
                Me.tabletblF4807DGridView.InitVars
            End If
        End If
        Me.tabletblF4807Dc = CType(MyBase.Tables("tblF4807Dc"),tblF4807DcDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4807Dc) Is Nothing) Then
                Me.tabletblF4807Dc.InitVars
            End If
        End If
        Me.tabletblF4807D_NoCorr = CType(MyBase.Tables("tblF4807D_NoCorr"),tblF4807D_NoCorrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4807D_NoCorr) Is Nothing) Then
                Me.tabletblF4807D_NoCorr.InitVars
            End If
        End If
        Me.tabletblSummary = CType(MyBase.Tables("tblSummary"),tblSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSummary) Is Nothing) Then
                Me.tabletblSummary.InitVars
            End If
        End If
        Me.tabletblRptF4807D = CType(MyBase.Tables("tblRptF4807D"),tblRptF4807DDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRptF4807D) Is Nothing) Then
                Me.tabletblRptF4807D.InitVars
            End If
        End If
        Me.tabletblSortSettingsTemp = CType(MyBase.Tables("tblSortSettingsTemp"),tblSortSettingsTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSortSettingsTemp) Is Nothing) Then
                Me.tabletblSortSettingsTemp.InitVars
            End If
        End If
        Me.tableCNtoAssignDT = CType(MyBase.Tables("CNtoAssignDT"),CNtoAssignDTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCNtoAssignDT) Is Nothing) Then
                Me.tableCNtoAssignDT.InitVars
            End If
        End If
        Me.tableFormTypes = CType(MyBase.Tables("FormTypes"),FormTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormTypes) Is Nothing) Then
                Me.tableFormTypes.InitVars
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
        Me.tabletblF4807D = New tblF4807DDataTable()
        MyBase.Tables.Add(Me.tabletblF4807D)
        Me.tabletblControlNumbers = New tblControlNumbersDataTable()
        MyBase.Tables.Add(Me.tabletblControlNumbers)
        Me.tabletblPayees = New tblPayeesDataTable()
        MyBase.Tables.Add(Me.tabletblPayees)
        Me.tabletblSortSettings = New tblSortSettingsDataTable()
        MyBase.Tables.Add(Me.tabletblSortSettings)
        Me.tabletblBasicInfo = New tblBasicInfoDataTable()
        MyBase.Tables.Add(Me.tabletblBasicInfo)
        Me.tabletblElectronicFiling = New tblElectronicFilingDataTable()
        MyBase.Tables.Add(Me.tabletblElectronicFiling)
        Me.tabletblF4807DGridView = New tblF4807DGridViewDataTable()
        MyBase.Tables.Add(Me.tabletblF4807DGridView)
        Me.tabletblF4807Dc = New tblF4807DcDataTable()
        MyBase.Tables.Add(Me.tabletblF4807Dc)
        Me.tabletblF4807D_NoCorr = New tblF4807D_NoCorrDataTable()
        MyBase.Tables.Add(Me.tabletblF4807D_NoCorr)
        Me.tabletblSummary = New tblSummaryDataTable()
        MyBase.Tables.Add(Me.tabletblSummary)
        Me.tabletblRptF4807D = New tblRptF4807DDataTable()
        MyBase.Tables.Add(Me.tabletblRptF4807D)
        Me.tabletblSortSettingsTemp = New tblSortSettingsTempDataTable()
        MyBase.Tables.Add(Me.tabletblSortSettingsTemp)
        Me.tableCNtoAssignDT = New CNtoAssignDTDataTable()
        MyBase.Tables.Add(Me.tableCNtoAssignDT)
        Me.tableFormTypes = New FormTypesDataTable()
        MyBase.Tables.Add(Me.tableFormTypes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4807D() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblControlNumbers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPayees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSortSettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBasicInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblElectronicFiling() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4807DGridView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4807Dc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4807D_NoCorr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblRptF4807D() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSortSettingsTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCNtoAssignDT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFormTypes() As Boolean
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
