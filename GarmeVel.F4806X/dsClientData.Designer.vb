<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClientData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Private tabletblF4806X As tblF4806XDataTable
    
    Private tabletblPayees As tblPayeesDataTable
    
    Private tabletblPayeesAccts As tblPayeesAcctsDataTable
    
    Private tabletblF4806XGridView As tblF4806XGridViewDataTable
    
    Private tabletblSortSettings As tblSortSettingsDataTable
    
    Private tabletblControlNumbers As tblControlNumbersDataTable
    
    Private tabletblF4806X_rpt As tblF4806X_rptDataTable
    
    Private tabletblBasicInfo As tblBasicInfoDataTable
    
    Private tabletblExportF4806X As tblExportF4806XDataTable
    
    Private tableqryF4806A_Transfer As qryF4806A_TransferDataTable
    
    Private tableqryF4806B_Transfer As qryF4806B_TransferDataTable
    
    Private tableqryF4806C_Transfer As qryF4806C_TransferDataTable
    
    Private tableqryF4806D_Transfer As qryF4806D_TransferDataTable
    
    Private tabletblF4806ACaption As tblF4806ACaptionDataTable
    
    Private tabletblF4806BCaption As tblF4806BCaptionDataTable
    
    Private tabletblF4806CCaption As tblF4806CCaptionDataTable
    
    Private tabletblF4806DCaption As tblF4806DCaptionDataTable
    
    Private tabletblElectronicFilingLog As tblElectronicFilingLogDataTable
    
    Private tabletblEfileLogFiller As tblEfileLogFillerDataTable
    
    Private tabletblF4806B1 As tblF4806B1DataTable
    
    Private tabletblF48030 As tblF48030DataTable
    
    Private tabletblF4806X_NoCorr As tblF4806X_NoCorrDataTable
    
    Private tabletblF4806XC As tblF4806XCDataTable
    
    Private tabletblExportWithAmended As tblExportWithAmendedDataTable
    
    Private tableqryF4806A_Trans As qryF4806A_TransDataTable
    
    Private tableqryF4806B_Trans As qryF4806B_TransDataTable
    
    Private tableqryF4806C_Trans As qryF4806C_TransDataTable
    
    Private tableqryF4806D_Trans As qryF4806D_TransDataTable
    
    Private tabletblTransactions As tblTransactionsDataTable
    
    Private tabletblF4806XValidation As tblF4806XValidationDataTable
    
    Private tabletblSummary As tblSummaryDataTable
    
    Private tabletblElectronicFiling As tblElectronicFilingDataTable
    
    Private tableFormTypes As FormTypesDataTable
    
    Private tableCNtoAssignDT As CNtoAssignDTDataTable
    
    Private tabletblSortSettingsTemp As tblSortSettingsTempDataTable
    
    Private tabletblTypeOfBusiness As tblTypeOfBusinessDataTable
    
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
            If (Not (ds.Tables("tblF4806X")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XDataTable(ds.Tables("tblF4806X")))
            End If
            If (Not (ds.Tables("tblPayees")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayeesDataTable(ds.Tables("tblPayees")))
            End If
            If (Not (ds.Tables("tblPayeesAccts")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayeesAcctsDataTable(ds.Tables("tblPayeesAccts")))
            End If
            If (Not (ds.Tables("tblF4806XGridView")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XGridViewDataTable(ds.Tables("tblF4806XGridView")))
            End If
            If (Not (ds.Tables("tblSortSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsDataTable(ds.Tables("tblSortSettings")))
            End If
            If (Not (ds.Tables("tblControlNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New tblControlNumbersDataTable(ds.Tables("tblControlNumbers")))
            End If
            If (Not (ds.Tables("tblF4806X_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806X_rptDataTable(ds.Tables("tblF4806X_rpt")))
            End If
            If (Not (ds.Tables("tblBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblBasicInfoDataTable(ds.Tables("tblBasicInfo")))
            End If
            If (Not (ds.Tables("tblExportF4806X")) Is Nothing) Then
                MyBase.Tables.Add(New tblExportF4806XDataTable(ds.Tables("tblExportF4806X")))
            End If
            If (Not (ds.Tables("qryF4806A_Transfer")) Is Nothing) Then
                MyBase.Tables.Add(New qryF4806A_TransferDataTable(ds.Tables("qryF4806A_Transfer")))
            End If
            If (Not (ds.Tables("qryF4806B_Transfer")) Is Nothing) Then
                MyBase.Tables.Add(New qryF4806B_TransferDataTable(ds.Tables("qryF4806B_Transfer")))
            End If
            If (Not (ds.Tables("qryF4806C_Transfer")) Is Nothing) Then
                MyBase.Tables.Add(New qryF4806C_TransferDataTable(ds.Tables("qryF4806C_Transfer")))
            End If
            If (Not (ds.Tables("qryF4806D_Transfer")) Is Nothing) Then
                MyBase.Tables.Add(New qryF4806D_TransferDataTable(ds.Tables("qryF4806D_Transfer")))
            End If
            If (Not (ds.Tables("tblF4806ACaption")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806ACaptionDataTable(ds.Tables("tblF4806ACaption")))
            End If
            If (Not (ds.Tables("tblF4806BCaption")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806BCaptionDataTable(ds.Tables("tblF4806BCaption")))
            End If
            If (Not (ds.Tables("tblF4806CCaption")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806CCaptionDataTable(ds.Tables("tblF4806CCaption")))
            End If
            If (Not (ds.Tables("tblF4806DCaption")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806DCaptionDataTable(ds.Tables("tblF4806DCaption")))
            End If
            If (Not (ds.Tables("tblElectronicFilingLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblElectronicFilingLogDataTable(ds.Tables("tblElectronicFilingLog")))
            End If
            If (Not (ds.Tables("tblEfileLogFiller")) Is Nothing) Then
                MyBase.Tables.Add(New tblEfileLogFillerDataTable(ds.Tables("tblEfileLogFiller")))
            End If
            If (Not (ds.Tables("tblF4806B1")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806B1DataTable(ds.Tables("tblF4806B1")))
            End If
            If (Not (ds.Tables("tblF48030")) Is Nothing) Then
                MyBase.Tables.Add(New tblF48030DataTable(ds.Tables("tblF48030")))
            End If
            If (Not (ds.Tables("tblF4806X_NoCorr")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806X_NoCorrDataTable(ds.Tables("tblF4806X_NoCorr")))
            End If
            If (Not (ds.Tables("tblF4806XC")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XCDataTable(ds.Tables("tblF4806XC")))
            End If
            If (Not (ds.Tables("tblExportWithAmended")) Is Nothing) Then
                MyBase.Tables.Add(New tblExportWithAmendedDataTable(ds.Tables("tblExportWithAmended")))
            End If
            If (Not (ds.Tables("qryF4806A_Trans")) Is Nothing) Then
                MyBase.Tables.Add(New qryF4806A_TransDataTable(ds.Tables("qryF4806A_Trans")))
            End If
            If (Not (ds.Tables("qryF4806B_Trans")) Is Nothing) Then
                MyBase.Tables.Add(New qryF4806B_TransDataTable(ds.Tables("qryF4806B_Trans")))
            End If
            If (Not (ds.Tables("qryF4806C_Trans")) Is Nothing) Then
                MyBase.Tables.Add(New qryF4806C_TransDataTable(ds.Tables("qryF4806C_Trans")))
            End If
            If (Not (ds.Tables("qryF4806D_Trans")) Is Nothing) Then
                MyBase.Tables.Add(New qryF4806D_TransDataTable(ds.Tables("qryF4806D_Trans")))
            End If
            If (Not (ds.Tables("tblTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransactionsDataTable(ds.Tables("tblTransactions")))
            End If
            If (Not (ds.Tables("tblF4806XValidation")) Is Nothing) Then
                MyBase.Tables.Add(New tblF4806XValidationDataTable(ds.Tables("tblF4806XValidation")))
            End If
            If (Not (ds.Tables("tblSummary")) Is Nothing) Then
                MyBase.Tables.Add(New tblSummaryDataTable(ds.Tables("tblSummary")))
            End If
            If (Not (ds.Tables("tblElectronicFiling")) Is Nothing) Then
                MyBase.Tables.Add(New tblElectronicFilingDataTable(ds.Tables("tblElectronicFiling")))
            End If
            If (Not (ds.Tables("FormTypes")) Is Nothing) Then
                MyBase.Tables.Add(New FormTypesDataTable(ds.Tables("FormTypes")))
            End If
            If (Not (ds.Tables("CNtoAssignDT")) Is Nothing) Then
                MyBase.Tables.Add(New CNtoAssignDTDataTable(ds.Tables("CNtoAssignDT")))
            End If
            If (Not (ds.Tables("tblSortSettingsTemp")) Is Nothing) Then
                MyBase.Tables.Add(New tblSortSettingsTempDataTable(ds.Tables("tblSortSettingsTemp")))
            End If
            If (Not (ds.Tables("tblTypeOfBusiness")) Is Nothing) Then
                MyBase.Tables.Add(New tblTypeOfBusinessDataTable(ds.Tables("tblTypeOfBusiness")))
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806X() As tblF4806XDataTable
        Get
            Return Me.tabletblF4806X
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblPayees() As tblPayeesDataTable
        Get
            Return Me.tabletblPayees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblPayeesAccts() As tblPayeesAcctsDataTable
        Get
            Return Me.tabletblPayeesAccts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806XGridView() As tblF4806XGridViewDataTable
        Get
            Return Me.tabletblF4806XGridView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblSortSettings() As tblSortSettingsDataTable
        Get
            Return Me.tabletblSortSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblControlNumbers() As tblControlNumbersDataTable
        Get
            Return Me.tabletblControlNumbers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806X_rpt() As tblF4806X_rptDataTable
        Get
            Return Me.tabletblF4806X_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblBasicInfo() As tblBasicInfoDataTable
        Get
            Return Me.tabletblBasicInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblExportF4806X() As tblExportF4806XDataTable
        Get
            Return Me.tabletblExportF4806X
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property qryF4806A_Transfer() As qryF4806A_TransferDataTable
        Get
            Return Me.tableqryF4806A_Transfer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property qryF4806B_Transfer() As qryF4806B_TransferDataTable
        Get
            Return Me.tableqryF4806B_Transfer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property qryF4806C_Transfer() As qryF4806C_TransferDataTable
        Get
            Return Me.tableqryF4806C_Transfer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property qryF4806D_Transfer() As qryF4806D_TransferDataTable
        Get
            Return Me.tableqryF4806D_Transfer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806ACaption() As tblF4806ACaptionDataTable
        Get
            Return Me.tabletblF4806ACaption
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806BCaption() As tblF4806BCaptionDataTable
        Get
            Return Me.tabletblF4806BCaption
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806CCaption() As tblF4806CCaptionDataTable
        Get
            Return Me.tabletblF4806CCaption
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806DCaption() As tblF4806DCaptionDataTable
        Get
            Return Me.tabletblF4806DCaption
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblElectronicFilingLog() As tblElectronicFilingLogDataTable
        Get
            Return Me.tabletblElectronicFilingLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblEfileLogFiller() As tblEfileLogFillerDataTable
        Get
            Return Me.tabletblEfileLogFiller
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806B1() As tblF4806B1DataTable
        Get
            Return Me.tabletblF4806B1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF48030() As tblF48030DataTable
        Get
            Return Me.tabletblF48030
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806X_NoCorr() As tblF4806X_NoCorrDataTable
        Get
            Return Me.tabletblF4806X_NoCorr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806XC() As tblF4806XCDataTable
        Get
            Return Me.tabletblF4806XC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblExportWithAmended() As tblExportWithAmendedDataTable
        Get
            Return Me.tabletblExportWithAmended
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property qryF4806A_Trans() As qryF4806A_TransDataTable
        Get
            Return Me.tableqryF4806A_Trans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property qryF4806B_Trans() As qryF4806B_TransDataTable
        Get
            Return Me.tableqryF4806B_Trans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property qryF4806C_Trans() As qryF4806C_TransDataTable
        Get
            Return Me.tableqryF4806C_Trans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property qryF4806D_Trans() As qryF4806D_TransDataTable
        Get
            Return Me.tableqryF4806D_Trans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblTransactions() As tblTransactionsDataTable
        Get
            Return Me.tabletblTransactions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806XValidation() As tblF4806XValidationDataTable
        Get
            Return Me.tabletblF4806XValidation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblSummary() As tblSummaryDataTable
        Get
            Return Me.tabletblSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblElectronicFiling() As tblElectronicFilingDataTable
        Get
            Return Me.tabletblElectronicFiling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property FormTypes() As FormTypesDataTable
        Get
            Return Me.tableFormTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CNtoAssignDT() As CNtoAssignDTDataTable
        Get
            Return Me.tableCNtoAssignDT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblSortSettingsTemp() As tblSortSettingsTempDataTable
        Get
            Return Me.tabletblSortSettingsTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblTypeOfBusiness() As tblTypeOfBusinessDataTable
        Get
            Return Me.tabletblTypeOfBusiness
        End Get
    End Property
    
End Class
