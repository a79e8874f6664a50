'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClientData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Private tabletblF48030 As tblF48030DataTable
    
    Private tabletblForms As tblFormsDataTable
    
    Private tabletblF48030PartII As tblF48030PartIIDataTable
    
    Private tabletblControlNumbers As tblControlNumbersDataTable
    
    Private tabletblSortSettings As tblSortSettingsDataTable
    
    Private tabletblF48030PartI As tblF48030PartIDataTable
    
    Private tabletblRptF48030 As tblRptF48030DataTable
    
    Private tabletblBasicInfo As tblBasicInfoDataTable
    
    Private tabletblEfileLogFiller As tblEfileLogFillerDataTable
    
    Private tabletblElectronicFilingLog As tblElectronicFilingLogDataTable
    
    Private tabletblSelectedSpecialist As tblSelectedSpecialistDataTable
    
    Private tabletblF4806XEF As tblF4806XEFDataTable
    
    Private tabletblF4806XcEF As tblF4806XcEFDataTable
    
    Private tabletblF4806XAll As tblF4806XAllDataTable
    
    Private tabletblF4806XcAll As tblF4806XcAllDataTable
    
    Private tabletblF4806CEFDate As tblF4806CEFDateDataTable
    
    Private tabletblF4806CCEFDate As tblF4806CCEFDateDataTable
    
    Private tabletblMunicipalCodes As tblMunicipalCodesDataTable
    
    Private tableCNtoAssignDT As CNtoAssignDTDataTable
    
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
            If (Not (ds.Tables("tblF48030")) Is Nothing) Then
                MyBase.Tables.Add(New tblF48030DataTable(ds.Tables("tblF48030")))
            End If
            If (Not (ds.Tables("tblForms")) Is Nothing) Then
                MyBase.Tables.Add(New tblFormsDataTable(ds.Tables("tblForms")))
            End If
            If (Not (ds.Tables("tblF48030PartII")) Is Nothing) Then
                MyBase.Tables.Add(New tblF48030PartIIDataTable(ds.Tables("tblF48030PartII")))
            End If
            If (Not (ds.Tables("tblControlNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New tblControlNumbersDataTable(ds.Tables("tblControlNumbers")))
            End If
            If (Not (ds.Tables("tblSortSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsDataTable(ds.Tables("tblSortSettings")))
            End If
            If (Not (ds.Tables("tblF48030PartI")) Is Nothing) Then
                MyBase.Tables.Add(New tblF48030PartIDataTable(ds.Tables("tblF48030PartI")))
            End If
            If (Not (ds.Tables("tblRptF48030")) Is Nothing) Then
                MyBase.Tables.Add(New tblRptF48030DataTable(ds.Tables("tblRptF48030")))
            End If
            If (Not (ds.Tables("tblBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfoDataTable(ds.Tables("tblBasicInfo")))
            End If
            If (Not (ds.Tables("tblEfileLogFiller")) Is Nothing) Then
                MyBase.Tables.Add(New tblEfileLogFillerDataTable(ds.Tables("tblEfileLogFiller")))
            End If
            If (Not (ds.Tables("tblElectronicFilingLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblElectronicFilingLogDataTable(ds.Tables("tblElectronicFilingLog")))
            End If
            If (Not (ds.Tables("tblSelectedSpecialist")) Is Nothing) Then
                MyBase.Tables.Add(New tblSelectedSpecialistDataTable(ds.Tables("tblSelectedSpecialist")))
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
            If (Not (ds.Tables("tblF4806CEFDate")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806CEFDateDataTable(ds.Tables("tblF4806CEFDate")))
            End If
            If (Not (ds.Tables("tblF4806CCEFDate")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806CCEFDateDataTable(ds.Tables("tblF4806CCEFDate")))
            End If
            If (Not (ds.Tables("tblMunicipalCodes")) Is Nothing) Then
                MyBase.Tables.Add(New tblMunicipalCodesDataTable(ds.Tables("tblMunicipalCodes")))
            End If
            If (Not (ds.Tables("CNtoAssignDT")) Is Nothing) Then
                MyBase.Tables.Add(New CNtoAssignDTDataTable(ds.Tables("CNtoAssignDT")))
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
    Public ReadOnly Property tblF48030() As tblF48030DataTable
        Get
            Return Me.tabletblF48030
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
    Public ReadOnly Property tblF48030PartII() As tblF48030PartIIDataTable
        Get
            Return Me.tabletblF48030PartII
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
    Public ReadOnly Property tblSortSettings() As tblSortSettingsDataTable
        Get
            Return Me.tabletblSortSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF48030PartI() As tblF48030PartIDataTable
        Get
            Return Me.tabletblF48030PartI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblRptF48030() As tblRptF48030DataTable
        Get
            Return Me.tabletblRptF48030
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
    Public ReadOnly Property tblEfileLogFiller() As tblEfileLogFillerDataTable
        Get
            Return Me.tabletblEfileLogFiller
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
    Public ReadOnly Property tblSelectedSpecialist() As tblSelectedSpecialistDataTable
        Get
            Return Me.tabletblSelectedSpecialist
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
    Public ReadOnly Property tblF4806CEFDate() As tblF4806CEFDateDataTable
        Get
            Return Me.tabletblF4806CEFDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF4806CCEFDate() As tblF4806CCEFDateDataTable
        Get
            Return Me.tabletblF4806CCEFDate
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CNtoAssignDT() As CNtoAssignDTDataTable
        Get
            Return Me.tableCNtoAssignDT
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
            If (Not (ds.Tables("tblF48030")) Is Nothing) Then
                MyBase.Tables.Add(New tblF48030DataTable(ds.Tables("tblF48030")))
            End If
            If (Not (ds.Tables("tblForms")) Is Nothing) Then
                MyBase.Tables.Add(New tblFormsDataTable(ds.Tables("tblForms")))
            End If
            If (Not (ds.Tables("tblF48030PartII")) Is Nothing) Then
                MyBase.Tables.Add(New tblF48030PartIIDataTable(ds.Tables("tblF48030PartII")))
            End If
            If (Not (ds.Tables("tblControlNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New tblControlNumbersDataTable(ds.Tables("tblControlNumbers")))
            End If
            If (Not (ds.Tables("tblSortSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsDataTable(ds.Tables("tblSortSettings")))
            End If
            If (Not (ds.Tables("tblF48030PartI")) Is Nothing) Then
                MyBase.Tables.Add(New tblF48030PartIDataTable(ds.Tables("tblF48030PartI")))
            End If
            If (Not (ds.Tables("tblRptF48030")) Is Nothing) Then
                MyBase.Tables.Add(New tblRptF48030DataTable(ds.Tables("tblRptF48030")))
            End If
            If (Not (ds.Tables("tblBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfoDataTable(ds.Tables("tblBasicInfo")))
            End If
            If (Not (ds.Tables("tblEfileLogFiller")) Is Nothing) Then
                MyBase.Tables.Add(New tblEfileLogFillerDataTable(ds.Tables("tblEfileLogFiller")))
            End If
            If (Not (ds.Tables("tblElectronicFilingLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblElectronicFilingLogDataTable(ds.Tables("tblElectronicFilingLog")))
            End If
            If (Not (ds.Tables("tblSelectedSpecialist")) Is Nothing) Then
                MyBase.Tables.Add(New tblSelectedSpecialistDataTable(ds.Tables("tblSelectedSpecialist")))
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
            If (Not (ds.Tables("tblF4806CEFDate")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806CEFDateDataTable(ds.Tables("tblF4806CEFDate")))
            End If
            If (Not (ds.Tables("tblF4806CCEFDate")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806CCEFDateDataTable(ds.Tables("tblF4806CCEFDate")))
            End If
            If (Not (ds.Tables("tblMunicipalCodes")) Is Nothing) Then
                MyBase.Tables.Add(New tblMunicipalCodesDataTable(ds.Tables("tblMunicipalCodes")))
            End If
            If (Not (ds.Tables("CNtoAssignDT")) Is Nothing) Then
                MyBase.Tables.Add(New CNtoAssignDTDataTable(ds.Tables("CNtoAssignDT")))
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
        Me.tabletblF48030 = CType(MyBase.Tables("tblF48030"),tblF48030DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF48030) Is Nothing) Then
                Me.tabletblF48030.InitVars
            End If
        End If
        Me.tabletblForms = CType(MyBase.Tables("tblForms"),tblFormsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblForms) Is Nothing) Then
                Me.tabletblForms.InitVars
            End If
        End If
        Me.tabletblF48030PartII = CType(MyBase.Tables("tblF48030PartII"),tblF48030PartIIDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF48030PartII) Is Nothing) Then
                Me.tabletblF48030PartII.InitVars
            End If
        End If
        Me.tabletblControlNumbers = CType(MyBase.Tables("tblControlNumbers"),tblControlNumbersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblControlNumbers) Is Nothing) Then
                Me.tabletblControlNumbers.InitVars
            End If
        End If
        Me.tabletblSortSettings = CType(MyBase.Tables("tblSortSettings"),tblSortSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSortSettings) Is Nothing) Then
                Me.tabletblSortSettings.InitVars
            End If
        End If
        Me.tabletblF48030PartI = CType(MyBase.Tables("tblF48030PartI"),tblF48030PartIDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF48030PartI) Is Nothing) Then
                Me.tabletblF48030PartI.InitVars
            End If
        End If
        Me.tabletblRptF48030 = CType(MyBase.Tables("tblRptF48030"),tblRptF48030DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRptF48030) Is Nothing) Then
                Me.tabletblRptF48030.InitVars
            End If
        End If
        Me.tabletblBasicInfo = CType(MyBase.Tables("tblBasicInfo"),tblBasicInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBasicInfo) Is Nothing) Then
                Me.tabletblBasicInfo.InitVars
            End If
        End If
        Me.tabletblEfileLogFiller = CType(MyBase.Tables("tblEfileLogFiller"),tblEfileLogFillerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEfileLogFiller) Is Nothing) Then
                Me.tabletblEfileLogFiller.InitVars
            End If
        End If
        Me.tabletblElectronicFilingLog = CType(MyBase.Tables("tblElectronicFilingLog"),tblElectronicFilingLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblElectronicFilingLog) Is Nothing) Then
                Me.tabletblElectronicFilingLog.InitVars
            End If
        End If
        Me.tabletblSelectedSpecialist = CType(MyBase.Tables("tblSelectedSpecialist"),tblSelectedSpecialistDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSelectedSpecialist) Is Nothing) Then
                Me.tabletblSelectedSpecialist.InitVars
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
        Me.tabletblF4806CEFDate = CType(MyBase.Tables("tblF4806CEFDate"),tblF4806CEFDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806CEFDate) Is Nothing) Then
                Me.tabletblF4806CEFDate.InitVars
            End If
        End If
        Me.tabletblF4806CCEFDate = CType(MyBase.Tables("tblF4806CCEFDate"),tblF4806CCEFDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806CCEFDate) Is Nothing) Then
                Me.tabletblF4806CCEFDate.InitVars
            End If
        End If
        Me.tabletblMunicipalCodes = CType(MyBase.Tables("tblMunicipalCodes"),tblMunicipalCodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMunicipalCodes) Is Nothing) Then
                Me.tabletblMunicipalCodes.InitVars
            End If
        End If
        Me.tableCNtoAssignDT = CType(MyBase.Tables("CNtoAssignDT"),CNtoAssignDTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCNtoAssignDT) Is Nothing) Then
                Me.tableCNtoAssignDT.InitVars
            End If
        End If
    End Sub
    
End Class
