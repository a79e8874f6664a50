Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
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
        Me.tabletblF4806X = CType(MyBase.Tables("tblF4806X"),tblF4806XDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806X) Is Nothing) Then
                Me.tabletblF4806X.InitVars
            End If
        End If
        Me.tabletblPayees = CType(MyBase.Tables("tblPayees"),tblPayeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPayees) Is Nothing) Then
                Me.tabletblPayees.InitVars
            End If
        End If
        Me.tabletblPayeesAccts = CType(MyBase.Tables("tblPayeesAccts"),tblPayeesAcctsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPayeesAccts) Is Nothing) Then
                Me.tabletblPayeesAccts.InitVars
            End If
        End If
        Me.tabletblF4806XGridView = CType(MyBase.Tables("tblF4806XGridView"),tblF4806XGridViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806XGridView) Is Nothing) Then
                Me.tabletblF4806XGridView.InitVars
            End If
        End If
        Me.tabletblSortSettings = CType(MyBase.Tables("tblSortSettings"),tblSortSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSortSettings) Is Nothing) Then
                Me.tabletblSortSettings.InitVars
            End If
        End If
        Me.tabletblControlNumbers = CType(MyBase.Tables("tblControlNumbers"),tblControlNumbersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblControlNumbers) Is Nothing) Then
                Me.tabletblControlNumbers.InitVars
            End If
        End If
        Me.tabletblF4806X_rpt = CType(MyBase.Tables("tblF4806X_rpt"),tblF4806X_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806X_rpt) Is Nothing) Then
                Me.tabletblF4806X_rpt.InitVars
            End If
        End If
        Me.tabletblBasicInfo = CType(MyBase.Tables("tblBasicInfo"),tblBasicInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBasicInfo) Is Nothing) Then
                Me.tabletblBasicInfo.InitVars
            End If
        End If
        Me.tabletblExportF4806X = CType(MyBase.Tables("tblExportF4806X"),tblExportF4806XDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExportF4806X) Is Nothing) Then
                Me.tabletblExportF4806X.InitVars
            End If
        End If
        Me.tableqryF4806A_Transfer = CType(MyBase.Tables("qryF4806A_Transfer"),qryF4806A_TransferDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryF4806A_Transfer) Is Nothing) Then
                Me.tableqryF4806A_Transfer.InitVars
            End If
        End If
        Me.tableqryF4806B_Transfer = CType(MyBase.Tables("qryF4806B_Transfer"),qryF4806B_TransferDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryF4806B_Transfer) Is Nothing) Then
                Me.tableqryF4806B_Transfer.InitVars
            End If
        End If
        Me.tableqryF4806C_Transfer = CType(MyBase.Tables("qryF4806C_Transfer"),qryF4806C_TransferDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryF4806C_Transfer) Is Nothing) Then
                Me.tableqryF4806C_Transfer.InitVars
            End If
        End If
        Me.tableqryF4806D_Transfer = CType(MyBase.Tables("qryF4806D_Transfer"),qryF4806D_TransferDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryF4806D_Transfer) Is Nothing) Then
                Me.tableqryF4806D_Transfer.InitVars
            End If
        End If
        Me.tabletblF4806ACaption = CType(MyBase.Tables("tblF4806ACaption"),tblF4806ACaptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806ACaption) Is Nothing) Then
                Me.tabletblF4806ACaption.InitVars
            End If
        End If
        Me.tabletblF4806BCaption = CType(MyBase.Tables("tblF4806BCaption"),tblF4806BCaptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806BCaption) Is Nothing) Then
                Me.tabletblF4806BCaption.InitVars
            End If
        End If
        Me.tabletblF4806CCaption = CType(MyBase.Tables("tblF4806CCaption"),tblF4806CCaptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806CCaption) Is Nothing) Then
                Me.tabletblF4806CCaption.InitVars
            End If
        End If
        Me.tabletblF4806DCaption = CType(MyBase.Tables("tblF4806DCaption"),tblF4806DCaptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806DCaption) Is Nothing) Then
                Me.tabletblF4806DCaption.InitVars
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
        Me.tabletblF4806B1 = CType(MyBase.Tables("tblF4806B1"),tblF4806B1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806B1) Is Nothing) Then
                Me.tabletblF4806B1.InitVars
            End If
        End If
        Me.tabletblF48030 = CType(MyBase.Tables("tblF48030"),tblF48030DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF48030) Is Nothing) Then
                Me.tabletblF48030.InitVars
            End If
        End If
        Me.tabletblF4806X_NoCorr = CType(MyBase.Tables("tblF4806X_NoCorr"),tblF4806X_NoCorrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806X_NoCorr) Is Nothing) Then
                Me.tabletblF4806X_NoCorr.InitVars
            End If
        End If
        Me.tabletblF4806XC = CType(MyBase.Tables("tblF4806XC"),tblF4806XCDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806XC) Is Nothing) Then
                Me.tabletblF4806XC.InitVars
            End If
        End If
        Me.tabletblExportWithAmended = CType(MyBase.Tables("tblExportWithAmended"),tblExportWithAmendedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExportWithAmended) Is Nothing) Then
                Me.tabletblExportWithAmended.InitVars
            End If
        End If
        Me.tableqryF4806A_Trans = CType(MyBase.Tables("qryF4806A_Trans"),qryF4806A_TransDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryF4806A_Trans) Is Nothing) Then
                Me.tableqryF4806A_Trans.InitVars
            End If
        End If
        Me.tableqryF4806B_Trans = CType(MyBase.Tables("qryF4806B_Trans"),qryF4806B_TransDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryF4806B_Trans) Is Nothing) Then
                Me.tableqryF4806B_Trans.InitVars
            End If
        End If
        Me.tableqryF4806C_Trans = CType(MyBase.Tables("qryF4806C_Trans"),qryF4806C_TransDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryF4806C_Trans) Is Nothing) Then
                Me.tableqryF4806C_Trans.InitVars
            End If
        End If
        Me.tableqryF4806D_Trans = CType(MyBase.Tables("qryF4806D_Trans"),qryF4806D_TransDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryF4806D_Trans) Is Nothing) Then
                Me.tableqryF4806D_Trans.InitVars
            End If
        End If
        Me.tabletblTransactions = CType(MyBase.Tables("tblTransactions"),tblTransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTransactions) Is Nothing) Then
                Me.tabletblTransactions.InitVars
            End If
        End If
        Me.tabletblF4806XValidation = CType(MyBase.Tables("tblF4806XValidation"),tblF4806XValidationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblF4806XValidation) Is Nothing) Then
                Me.tabletblF4806XValidation.InitVars
            End If
        End If
        Me.tabletblSummary = CType(MyBase.Tables("tblSummary"),tblSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSummary) Is Nothing) Then
                Me.tabletblSummary.InitVars
            End If
        End If
        Me.tabletblElectronicFiling = CType(MyBase.Tables("tblElectronicFiling"),tblElectronicFilingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblElectronicFiling) Is Nothing) Then
                Me.tabletblElectronicFiling.InitVars
            End If
        End If
        Me.tableFormTypes = CType(MyBase.Tables("FormTypes"),FormTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormTypes) Is Nothing) Then
                Me.tableFormTypes.InitVars
            End If
        End If
        Me.tableCNtoAssignDT = CType(MyBase.Tables("CNtoAssignDT"),CNtoAssignDTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCNtoAssignDT) Is Nothing) Then
                Me.tableCNtoAssignDT.InitVars
            End If
        End If
        Me.tabletblSortSettingsTemp = CType(MyBase.Tables("tblSortSettingsTemp"),tblSortSettingsTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSortSettingsTemp) Is Nothing) Then
                Me.tabletblSortSettingsTemp.InitVars
            End If
        End If
        Me.tabletblTypeOfBusiness = CType(MyBase.Tables("tblTypeOfBusiness"),tblTypeOfBusinessDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTypeOfBusiness) Is Nothing) Then
                Me.tabletblTypeOfBusiness.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsClientData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsClientData.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblF4806X = New tblF4806XDataTable()
        MyBase.Tables.Add(Me.tabletblF4806X)
        Me.tabletblPayees = New tblPayeesDataTable()
        MyBase.Tables.Add(Me.tabletblPayees)
        Me.tabletblPayeesAccts = New tblPayeesAcctsDataTable()
        MyBase.Tables.Add(Me.tabletblPayeesAccts)
        Me.tabletblF4806XGridView = New tblF4806XGridViewDataTable()
        MyBase.Tables.Add(Me.tabletblF4806XGridView)
        Me.tabletblSortSettings = New tblSortSettingsDataTable()
        MyBase.Tables.Add(Me.tabletblSortSettings)
        Me.tabletblControlNumbers = New tblControlNumbersDataTable()
        MyBase.Tables.Add(Me.tabletblControlNumbers)
        Me.tabletblF4806X_rpt = New tblF4806X_rptDataTable()
        MyBase.Tables.Add(Me.tabletblF4806X_rpt)
        Me.tabletblBasicInfo = New tblBasicInfoDataTable()
        MyBase.Tables.Add(Me.tabletblBasicInfo)
        Me.tabletblExportF4806X = New tblExportF4806XDataTable()
        MyBase.Tables.Add(Me.tabletblExportF4806X)
        Me.tableqryF4806A_Transfer = New qryF4806A_TransferDataTable()
        MyBase.Tables.Add(Me.tableqryF4806A_Transfer)
        Me.tableqryF4806B_Transfer = New qryF4806B_TransferDataTable()
        MyBase.Tables.Add(Me.tableqryF4806B_Transfer)
        Me.tableqryF4806C_Transfer = New qryF4806C_TransferDataTable()
        MyBase.Tables.Add(Me.tableqryF4806C_Transfer)
        Me.tableqryF4806D_Transfer = New qryF4806D_TransferDataTable()
        MyBase.Tables.Add(Me.tableqryF4806D_Transfer)
        Me.tabletblF4806ACaption = New tblF4806ACaptionDataTable()
        MyBase.Tables.Add(Me.tabletblF4806ACaption)
        Me.tabletblF4806BCaption = New tblF4806BCaptionDataTable()
        MyBase.Tables.Add(Me.tabletblF4806BCaption)
        Me.tabletblF4806CCaption = New tblF4806CCaptionDataTable()
        MyBase.Tables.Add(Me.tabletblF4806CCaption)
        Me.tabletblF4806DCaption = New tblF4806DCaptionDataTable()
        MyBase.Tables.Add(Me.tabletblF4806DCaption)
        Me.tabletblElectronicFilingLog = New tblElectronicFilingLogDataTable()
        MyBase.Tables.Add(Me.tabletblElectronicFilingLog)
        Me.tabletblEfileLogFiller = New tblEfileLogFillerDataTable()
        MyBase.Tables.Add(Me.tabletblEfileLogFiller)
        Me.tabletblF4806B1 = New tblF4806B1DataTable()
        MyBase.Tables.Add(Me.tabletblF4806B1)
        Me.tabletblF48030 = New tblF48030DataTable()
        MyBase.Tables.Add(Me.tabletblF48030)
        Me.tabletblF4806X_NoCorr = New tblF4806X_NoCorrDataTable()
        MyBase.Tables.Add(Me.tabletblF4806X_NoCorr)
        Me.tabletblF4806XC = New tblF4806XCDataTable()
        MyBase.Tables.Add(Me.tabletblF4806XC)
        Me.tabletblExportWithAmended = New tblExportWithAmendedDataTable()
        MyBase.Tables.Add(Me.tabletblExportWithAmended)
        Me.tableqryF4806A_Trans = New qryF4806A_TransDataTable()
        MyBase.Tables.Add(Me.tableqryF4806A_Trans)
        Me.tableqryF4806B_Trans = New qryF4806B_TransDataTable()
        MyBase.Tables.Add(Me.tableqryF4806B_Trans)
        Me.tableqryF4806C_Trans = New qryF4806C_TransDataTable()
        MyBase.Tables.Add(Me.tableqryF4806C_Trans)
        Me.tableqryF4806D_Trans = New qryF4806D_TransDataTable()
        MyBase.Tables.Add(Me.tableqryF4806D_Trans)
        Me.tabletblTransactions = New tblTransactionsDataTable()
        MyBase.Tables.Add(Me.tabletblTransactions)
        Me.tabletblF4806XValidation = New tblF4806XValidationDataTable()
        MyBase.Tables.Add(Me.tabletblF4806XValidation)
        Me.tabletblSummary = New tblSummaryDataTable()
        MyBase.Tables.Add(Me.tabletblSummary)
        Me.tabletblElectronicFiling = New tblElectronicFilingDataTable()
        MyBase.Tables.Add(Me.tabletblElectronicFiling)
        Me.tableFormTypes = New FormTypesDataTable()
        MyBase.Tables.Add(Me.tableFormTypes)
        Me.tableCNtoAssignDT = New CNtoAssignDTDataTable()
        MyBase.Tables.Add(Me.tableCNtoAssignDT)
        Me.tabletblSortSettingsTemp = New tblSortSettingsTempDataTable()
        MyBase.Tables.Add(Me.tabletblSortSettingsTemp)
        Me.tabletblTypeOfBusiness = New tblTypeOfBusinessDataTable()
        MyBase.Tables.Add(Me.tabletblTypeOfBusiness)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806X() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPayees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPayeesAccts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806XGridView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSortSettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblControlNumbers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806X_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBasicInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblExportF4806X() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeqryF4806A_Transfer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeqryF4806B_Transfer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeqryF4806C_Transfer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeqryF4806D_Transfer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806ACaption() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806BCaption() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblF4806CCaption() As Boolean
        Return false
    End Function
    
End Class
