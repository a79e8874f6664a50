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
    
    Private tabletblSortSettings As tblSortSettingsDataTable
    
    Private tabletblBasicInfo As tblBasicInfoDataTable
    
    Private tabletblEmployees As tblEmployeesDataTable
    
    Private tabletblBasicInfo2 As tblBasicInfo2DataTable
    
    Private tabletblF499R2cW2c As tblF499R2cW2cDataTable
    
    Private tabletblF499R2cW2c_rpt As tblF499R2cW2c_rptDataTable
    
    Private tabletblF499R3 As tblF499R3DataTable
    
    Private tabletblPayrollSettings As tblPayrollSettingsDataTable
    
    Private tabletblControlNumbers As tblControlNumbersDataTable
    
    Private tabletblF499R2cW2cGridView As tblF499R2cW2cGridViewDataTable
    
    Private tableqryElectronicFiling_W2c As qryElectronicFiling_W2cDataTable
    
    Private tableqrySummary_F499R3 As qrySummary_F499R3DataTable
    
    Private tabletblF499R2W2_NoCorr As tblF499R2W2_NoCorrDataTable
    
    Private tableCNtoAssignDT As CNtoAssignDTDataTable
    
    Private tableCNtoAssignDT1 As CNtoAssignDT1DataTable
    
    Private tableContactMethod As ContactMethodDataTable
    
    Private tableEmployerCode As EmployerCodeDataTable
    
    Private tablePreparerCode As PreparerCodeDataTable
    
    Private tabletblSortSettingsTemp As tblSortSettingsTempDataTable
    
    Private tableExportF499R2W2Layout As ExportF499R2W2LayoutDataTable
    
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
            If (Not (ds.Tables("tblSortSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsDataTable(ds.Tables("tblSortSettings")))
            End If
            If (Not (ds.Tables("tblBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfoDataTable(ds.Tables("tblBasicInfo")))
            End If
            If (Not (ds.Tables("tblEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New tblEmployeesDataTable(ds.Tables("tblEmployees")))
            End If
            If (Not (ds.Tables("tblBasicInfo2")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfo2DataTable(ds.Tables("tblBasicInfo2")))
            End If
            If (Not (ds.Tables("tblF499R2cW2c")) Is Nothing) Then
                MyBase.Tables.Add(New tblF499R2cW2cDataTable(ds.Tables("tblF499R2cW2c")))
            End If
            If (Not (ds.Tables("tblF499R2cW2c_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New tblF499R2cW2c_rptDataTable(ds.Tables("tblF499R2cW2c_rpt")))
            End If
            If (Not (ds.Tables("tblF499R3")) Is Nothing) Then
                MyBase.Tables.Add(New tblF499R3DataTable(ds.Tables("tblF499R3")))
            End If
            If (Not (ds.Tables("tblPayrollSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayrollSettingsDataTable(ds.Tables("tblPayrollSettings")))
            End If
            If (Not (ds.Tables("tblControlNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New tblControlNumbersDataTable(ds.Tables("tblControlNumbers")))
            End If
            If (Not (ds.Tables("tblF499R2cW2cGridView")) Is Nothing) Then
                MyBase.Tables.Add(New tblF499R2cW2cGridViewDataTable(ds.Tables("tblF499R2cW2cGridView")))
            End If
            If (Not (ds.Tables("qryElectronicFiling_W2c")) Is Nothing) Then
                MyBase.Tables.Add(New qryElectronicFiling_W2cDataTable(ds.Tables("qryElectronicFiling_W2c")))
            End If
            If (Not (ds.Tables("qrySummary_F499R3")) Is Nothing) Then
                MyBase.Tables.Add(New qrySummary_F499R3DataTable(ds.Tables("qrySummary_F499R3")))
            End If
            If (Not (ds.Tables("tblF499R2W2_NoCorr")) Is Nothing) Then
                MyBase.Tables.Add(New tblF499R2W2_NoCorrDataTable(ds.Tables("tblF499R2W2_NoCorr")))
            End If
            If (Not (ds.Tables("CNtoAssignDT")) Is Nothing) Then
                MyBase.Tables.Add(New CNtoAssignDTDataTable(ds.Tables("CNtoAssignDT")))
            End If
            If (Not (ds.Tables("CNtoAssignDT1")) Is Nothing) Then
                MyBase.Tables.Add(New CNtoAssignDT1DataTable(ds.Tables("CNtoAssignDT1")))
            End If
            If (Not (ds.Tables("ContactMethod")) Is Nothing) Then
                MyBase.Tables.Add(New ContactMethodDataTable(ds.Tables("ContactMethod")))
            End If
            If (Not (ds.Tables("EmployerCode")) Is Nothing) Then
                MyBase.Tables.Add(New EmployerCodeDataTable(ds.Tables("EmployerCode")))
            End If
            If (Not (ds.Tables("PreparerCode")) Is Nothing) Then
                MyBase.Tables.Add(New PreparerCodeDataTable(ds.Tables("PreparerCode")))
            End If
            If (Not (ds.Tables("tblSortSettingsTemp")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsTempDataTable(ds.Tables("tblSortSettingsTemp")))
            End If
            If (Not (ds.Tables("ExportF499R2W2Layout")) Is Nothing) Then
                MyBase.Tables.Add(New ExportF499R2W2LayoutDataTable(ds.Tables("ExportF499R2W2Layout")))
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
    Public ReadOnly Property tblEmployees() As tblEmployeesDataTable
        Get
            Return Me.tabletblEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBasicInfo2() As tblBasicInfo2DataTable
        Get
            Return Me.tabletblBasicInfo2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF499R2cW2c() As tblF499R2cW2cDataTable
        Get
            Return Me.tabletblF499R2cW2c
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF499R2cW2c_rpt() As tblF499R2cW2c_rptDataTable
        Get
            Return Me.tabletblF499R2cW2c_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF499R3() As tblF499R3DataTable
        Get
            Return Me.tabletblF499R3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPayrollSettings() As tblPayrollSettingsDataTable
        Get
            Return Me.tabletblPayrollSettings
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
    Public ReadOnly Property tblF499R2cW2cGridView() As tblF499R2cW2cGridViewDataTable
        Get
            Return Me.tabletblF499R2cW2cGridView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryElectronicFiling_W2c() As qryElectronicFiling_W2cDataTable
        Get
            Return Me.tableqryElectronicFiling_W2c
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qrySummary_F499R3() As qrySummary_F499R3DataTable
        Get
            Return Me.tableqrySummary_F499R3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblF499R2W2_NoCorr() As tblF499R2W2_NoCorrDataTable
        Get
            Return Me.tabletblF499R2W2_NoCorr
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
    Public ReadOnly Property CNtoAssignDT1() As CNtoAssignDT1DataTable
        Get
            Return Me.tableCNtoAssignDT1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContactMethod() As ContactMethodDataTable
        Get
            Return Me.tableContactMethod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmployerCode() As EmployerCodeDataTable
        Get
            Return Me.tableEmployerCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreparerCode() As PreparerCodeDataTable
        Get
            Return Me.tablePreparerCode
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
    Public ReadOnly Property ExportF499R2W2Layout() As ExportF499R2W2LayoutDataTable
        Get
            Return Me.tableExportF499R2W2Layout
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
            If (Not (ds.Tables("tblSortSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsDataTable(ds.Tables("tblSortSettings")))
            End If
            If (Not (ds.Tables("tblBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfoDataTable(ds.Tables("tblBasicInfo")))
            End If
            If (Not (ds.Tables("tblEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New tblEmployeesDataTable(ds.Tables("tblEmployees")))
            End If
            If (Not (ds.Tables("tblBasicInfo2")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfo2DataTable(ds.Tables("tblBasicInfo2")))
            End If
            If (Not (ds.Tables("tblF499R2cW2c")) Is Nothing) Then
                MyBase.Tables.Add(New tblF499R2cW2cDataTable(ds.Tables("tblF499R2cW2c")))
            End If
            If (Not (ds.Tables("tblF499R2cW2c_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New tblF499R2cW2c_rptDataTable(ds.Tables("tblF499R2cW2c_rpt")))
            End If
            If (Not (ds.Tables("tblF499R3")) Is Nothing) Then
                MyBase.Tables.Add(New tblF499R3DataTable(ds.Tables("tblF499R3")))
            End If
            If (Not (ds.Tables("tblPayrollSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayrollSettingsDataTable(ds.Tables("tblPayrollSettings")))
            End If
            If (Not (ds.Tables("tblControlNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New tblControlNumbersDataTable(ds.Tables("tblControlNumbers")))
            End If
            If (Not (ds.Tables("tblF499R2cW2cGridView")) Is Nothing) Then
                MyBase.Tables.Add(New tblF499R2cW2cGridViewDataTable(ds.Tables("tblF499R2cW2cGridView")))
            End If
            If (Not (ds.Tables("qryElectronicFiling_W2c")) Is Nothing) Then
                MyBase.Tables.Add(New qryElectronicFiling_W2cDataTable(ds.Tables("qryElectronicFiling_W2c")))
            End If
            If (Not (ds.Tables("qrySummary_F499R3")) Is Nothing) Then
                MyBase.Tables.Add(New qrySummary_F499R3DataTable(ds.Tables("qrySummary_F499R3")))
            End If
            If (Not (ds.Tables("tblF499R2W2_NoCorr")) Is Nothing) Then
                MyBase.Tables.Add(New tblF499R2W2_NoCorrDataTable(ds.Tables("tblF499R2W2_NoCorr")))
            End If
            If (Not (ds.Tables("CNtoAssignDT")) Is Nothing) Then
                MyBase.Tables.Add(New CNtoAssignDTDataTable(ds.Tables("CNtoAssignDT")))
            End If
            If (Not (ds.Tables("CNtoAssignDT1")) Is Nothing) Then
                MyBase.Tables.Add(New CNtoAssignDT1DataTable(ds.Tables("CNtoAssignDT1")))
            End If
            If (Not (ds.Tables("ContactMethod")) Is Nothing) Then
                MyBase.Tables.Add(New ContactMethodDataTable(ds.Tables("ContactMethod")))
            End If
            If (Not (ds.Tables("EmployerCode")) Is Nothing) Then
                MyBase.Tables.Add(New EmployerCodeDataTable(ds.Tables("EmployerCode")))
            End If
            If (Not (ds.Tables("PreparerCode")) Is Nothing) Then
                MyBase.Tables.Add(New PreparerCodeDataTable(ds.Tables("PreparerCode")))
            End If
            If (Not (ds.Tables("tblSortSettingsTemp")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsTempDataTable(ds.Tables("tblSortSettingsTemp")))
            End If
            If (Not (ds.Tables("ExportF499R2W2Layout")) Is Nothing) Then
                MyBase.Tables.Add(New ExportF499R2W2LayoutDataTable(ds.Tables("ExportF499R2W2Layout")))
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
    
End Class
