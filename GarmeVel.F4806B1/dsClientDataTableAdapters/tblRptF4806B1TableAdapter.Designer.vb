Namespace dsClientDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblRptF4806B1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblRptF4806B1"
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("CompanyIDNumber", "CompanyIDNumber")
            tableMapping.ColumnMappings.Add("ContactPerson", "ContactPerson")
            tableMapping.ColumnMappings.Add("ContactPhone", "ContactPhone")
            tableMapping.ColumnMappings.Add("ContactEmail", "ContactEmail")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress1", "CompanyPostalAddress1")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress2", "CompanyPostalAddress2")
            tableMapping.ColumnMappings.Add("CompanyPostalCity", "CompanyPostalCity")
            tableMapping.ColumnMappings.Add("CompanyPostalState", "CompanyPostalState")
            tableMapping.ColumnMappings.Add("CompanyPostalZip", "CompanyPostalZip")
            tableMapping.ColumnMappings.Add("CompanyPhysicalAddress1", "CompanyPhysicalAddress1")
            tableMapping.ColumnMappings.Add("CompanyPhysicalAddress2", "CompanyPhysicalAddress2")
            tableMapping.ColumnMappings.Add("CompanyPhysicalCity", "CompanyPhysicalCity")
            tableMapping.ColumnMappings.Add("CompanyPhysicalState", "CompanyPhysicalState")
            tableMapping.ColumnMappings.Add("CompanyPhysicalZip", "CompanyPhysicalZip")
            tableMapping.ColumnMappings.Add("CompanyPhone", "CompanyPhone")
            tableMapping.ColumnMappings.Add("CompanyTypeofBusiness", "CompanyTypeofBusiness")
            tableMapping.ColumnMappings.Add("CompanyTaxYear", "CompanyTaxYear")
            tableMapping.ColumnMappings.Add("CompanyBankAcct", "CompanyBankAcct")
            tableMapping.ColumnMappings.Add("CreatedBy", "CreatedBy")
            tableMapping.ColumnMappings.Add("CreatedDateTime", "CreatedDateTime")
            tableMapping.ColumnMappings.Add("CompanyPIN", "CompanyPIN")
            tableMapping.ColumnMappings.Add("CompanyMuninID", "CompanyMuninID")
            tableMapping.ColumnMappings.Add("CompanyIndustrialCode", "CompanyIndustrialCode")
            tableMapping.ColumnMappings.Add("F4806B1ID", "F4806B1ID")
            tableMapping.ColumnMappings.Add("F4806B1_C1_L01", "F4806B1_C1_L01")
            tableMapping.ColumnMappings.Add("F4806B1_C1_L02", "F4806B1_C1_L02")
            tableMapping.ColumnMappings.Add("F4806B1_C1_L03", "F4806B1_C1_L03")
            tableMapping.ColumnMappings.Add("F4806B1_C1_L04", "F4806B1_C1_L04")
            tableMapping.ColumnMappings.Add("F4806B1_C1_L05", "F4806B1_C1_L05")
            tableMapping.ColumnMappings.Add("F4806B1_C1_L06", "F4806B1_C1_L06")
            tableMapping.ColumnMappings.Add("F4806B1_C1_L07", "F4806B1_C1_L07")
            tableMapping.ColumnMappings.Add("F4806B1_C1_L08", "F4806B1_C1_L08")
            tableMapping.ColumnMappings.Add("F4806B1_C1_L09", "F4806B1_C1_L09")
            tableMapping.ColumnMappings.Add("F4806B1_C2_L01", "F4806B1_C2_L01")
            tableMapping.ColumnMappings.Add("F4806B1_C2_L02", "F4806B1_C2_L02")
            tableMapping.ColumnMappings.Add("F4806B1_C2_L03", "F4806B1_C2_L03")
            tableMapping.ColumnMappings.Add("F4806B1_C2_L04", "F4806B1_C2_L04")
            tableMapping.ColumnMappings.Add("F4806B1_C2_L05", "F4806B1_C2_L05")
            tableMapping.ColumnMappings.Add("F4806B1_C2_L06", "F4806B1_C2_L06")
            tableMapping.ColumnMappings.Add("F4806B1_C2_L07", "F4806B1_C2_L07")
            tableMapping.ColumnMappings.Add("F4806B1_C2_L08", "F4806B1_C2_L08")
            tableMapping.ColumnMappings.Add("F4806B1_C2_L09", "F4806B1_C2_L09")
            tableMapping.ColumnMappings.Add("F4806B1_C3_L01", "F4806B1_C3_L01")
            tableMapping.ColumnMappings.Add("F4806B1_C3_L02", "F4806B1_C3_L02")
            tableMapping.ColumnMappings.Add("F4806B1_C3_L03", "F4806B1_C3_L03")
            tableMapping.ColumnMappings.Add("F4806B1_C3_L04", "F4806B1_C3_L04")
            tableMapping.ColumnMappings.Add("F4806B1_C3_L05", "F4806B1_C3_L05")
            tableMapping.ColumnMappings.Add("F4806B1_C3_L06", "F4806B1_C3_L06")
            tableMapping.ColumnMappings.Add("F4806B1_C3_L07", "F4806B1_C3_L07")
            tableMapping.ColumnMappings.Add("F4806B1_C3_L08", "F4806B1_C3_L08")
            tableMapping.ColumnMappings.Add("F4806B1_C3_L09", "F4806B1_C3_L09")
            tableMapping.ColumnMappings.Add("F4806B1_C4_L01", "F4806B1_C4_L01")
            tableMapping.ColumnMappings.Add("F4806B1_C4_L02", "F4806B1_C4_L02")
            tableMapping.ColumnMappings.Add("F4806B1_C4_L03", "F4806B1_C4_L03")
            tableMapping.ColumnMappings.Add("F4806B1_C4_L04", "F4806B1_C4_L04")
            tableMapping.ColumnMappings.Add("F4806B1_C4_L05", "F4806B1_C4_L05")
            tableMapping.ColumnMappings.Add("F4806B1_C4_L06", "F4806B1_C4_L06")
            tableMapping.ColumnMappings.Add("F4806B1_C4_L07", "F4806B1_C4_L07")
            tableMapping.ColumnMappings.Add("F4806B1_C4_L08", "F4806B1_C4_L08")
            tableMapping.ColumnMappings.Add("F4806B1_C4_L09", "F4806B1_C4_L09")
            tableMapping.ColumnMappings.Add("F4806B1_C5_L01", "F4806B1_C5_L01")
            tableMapping.ColumnMappings.Add("F4806B1_C5_L02", "F4806B1_C5_L02")
            tableMapping.ColumnMappings.Add("F4806B1_C5_L03", "F4806B1_C5_L03")
            tableMapping.ColumnMappings.Add("F4806B1_C5_L04", "F4806B1_C5_L04")
            tableMapping.ColumnMappings.Add("F4806B1_C5_L05", "F4806B1_C5_L05")
            tableMapping.ColumnMappings.Add("F4806B1_C5_L06", "F4806B1_C5_L06")
            tableMapping.ColumnMappings.Add("F4806B1_C5_L07", "F4806B1_C5_L07")
            tableMapping.ColumnMappings.Add("F4806B1_C5_L08", "F4806B1_C5_L08")
            tableMapping.ColumnMappings.Add("F4806B1_C5_L09", "F4806B1_C5_L09")
            tableMapping.ColumnMappings.Add("F4806B1_C6_L01", "F4806B1_C6_L01")
            tableMapping.ColumnMappings.Add("F4806B1_C6_L02", "F4806B1_C6_L02")
            tableMapping.ColumnMappings.Add("F4806B1_C6_L03", "F4806B1_C6_L03")
            tableMapping.ColumnMappings.Add("F4806B1_C6_L04", "F4806B1_C6_L04")
            tableMapping.ColumnMappings.Add("F4806B1_C6_L05", "F4806B1_C6_L05")
            tableMapping.ColumnMappings.Add("F4806B1_C6_L06", "F4806B1_C6_L06")
            tableMapping.ColumnMappings.Add("F4806B1_C6_L07", "F4806B1_C6_L07")
            tableMapping.ColumnMappings.Add("F4806B1_C6_L08", "F4806B1_C6_L08")
            tableMapping.ColumnMappings.Add("F4806B1_C6_L09", "F4806B1_C6_L09")
            tableMapping.ColumnMappings.Add("F4806B1_C7_L01", "F4806B1_C7_L01")
            tableMapping.ColumnMappings.Add("F4806B1_C7_L02", "F4806B1_C7_L02")
            tableMapping.ColumnMappings.Add("F4806B1_C7_L03", "F4806B1_C7_L03")
            tableMapping.ColumnMappings.Add("F4806B1_C7_L04", "F4806B1_C7_L04")
            tableMapping.ColumnMappings.Add("F4806B1_C7_L05", "F4806B1_C7_L05")
            tableMapping.ColumnMappings.Add("F4806B1_C7_L06", "F4806B1_C7_L06")
            tableMapping.ColumnMappings.Add("F4806B1_C7_L07", "F4806B1_C7_L07")
            tableMapping.ColumnMappings.Add("F4806B1_C7_L08", "F4806B1_C7_L08")
            tableMapping.ColumnMappings.Add("F4806B1_C7_L09", "F4806B1_C7_L09")
            tableMapping.ColumnMappings.Add("TaxPaid01", "TaxPaid01")
            tableMapping.ColumnMappings.Add("TaxPaid02", "TaxPaid02")
            tableMapping.ColumnMappings.Add("TaxPaid03", "TaxPaid03")
            tableMapping.ColumnMappings.Add("TaxPaid04", "TaxPaid04")
            tableMapping.ColumnMappings.Add("TaxPaid05", "TaxPaid05")
            tableMapping.ColumnMappings.Add("TaxPaid06", "TaxPaid06")
            tableMapping.ColumnMappings.Add("TaxPaid07", "TaxPaid07")
            tableMapping.ColumnMappings.Add("TaxPaid08", "TaxPaid08")
            tableMapping.ColumnMappings.Add("TaxPaid09", "TaxPaid09")
            tableMapping.ColumnMappings.Add("TaxPaid10", "TaxPaid10")
            tableMapping.ColumnMappings.Add("TaxPaid11", "TaxPaid11")
            tableMapping.ColumnMappings.Add("TaxPaid12", "TaxPaid12")
            tableMapping.ColumnMappings.Add("TaxPaidTotal", "TaxPaidTotal")
            tableMapping.ColumnMappings.Add("TaxWith01", "TaxWith01")
            tableMapping.ColumnMappings.Add("TaxWith02", "TaxWith02")
            tableMapping.ColumnMappings.Add("TaxWith03", "TaxWith03")
            tableMapping.ColumnMappings.Add("TaxWith04", "TaxWith04")
            tableMapping.ColumnMappings.Add("TaxWith05", "TaxWith05")
            tableMapping.ColumnMappings.Add("TaxWith06", "TaxWith06")
            tableMapping.ColumnMappings.Add("TaxWith07", "TaxWith07")
            tableMapping.ColumnMappings.Add("TaxWith08", "TaxWith08")
            tableMapping.ColumnMappings.Add("TaxWith09", "TaxWith09")
            tableMapping.ColumnMappings.Add("TaxWith10", "TaxWith10")
            tableMapping.ColumnMappings.Add("TaxWith11", "TaxWith11")
            tableMapping.ColumnMappings.Add("TaxWith12", "TaxWith12")
            tableMapping.ColumnMappings.Add("TaxWithTotal", "TaxWithTotal")
            tableMapping.ColumnMappings.Add("TaxDep01", "TaxDep01")
            tableMapping.ColumnMappings.Add("TaxDep02", "TaxDep02")
            tableMapping.ColumnMappings.Add("TaxDep03", "TaxDep03")
            tableMapping.ColumnMappings.Add("TaxDep04", "TaxDep04")
            tableMapping.ColumnMappings.Add("TaxDep05", "TaxDep05")
            tableMapping.ColumnMappings.Add("TaxDep06", "TaxDep06")
            tableMapping.ColumnMappings.Add("TaxDep07", "TaxDep07")
            tableMapping.ColumnMappings.Add("TaxDep08", "TaxDep08")
            tableMapping.ColumnMappings.Add("TaxDep09", "TaxDep09")
            tableMapping.ColumnMappings.Add("TaxDep10", "TaxDep10")
            tableMapping.ColumnMappings.Add("TaxDep11", "TaxDep11")
            tableMapping.ColumnMappings.Add("TaxDep12", "TaxDep12")
            tableMapping.ColumnMappings.Add("TaxDepTotal", "TaxDepTotal")
            tableMapping.ColumnMappings.Add("Diff01", "Diff01")
            tableMapping.ColumnMappings.Add("Diff02", "Diff02")
            tableMapping.ColumnMappings.Add("Diff03", "Diff03")
            tableMapping.ColumnMappings.Add("Diff04", "Diff04")
            tableMapping.ColumnMappings.Add("Diff05", "Diff05")
            tableMapping.ColumnMappings.Add("Diff06", "Diff06")
            tableMapping.ColumnMappings.Add("Diff07", "Diff07")
            tableMapping.ColumnMappings.Add("Diff08", "Diff08")
            tableMapping.ColumnMappings.Add("Diff09", "Diff09")
            tableMapping.ColumnMappings.Add("Diff10", "Diff10")
            tableMapping.ColumnMappings.Add("Diff11", "Diff11")
            tableMapping.ColumnMappings.Add("Diff12", "Diff12")
            tableMapping.ColumnMappings.Add("DiffTotal", "DiffTotal")
            tableMapping.ColumnMappings.Add("AmountToPaid", "AmountToPaid")
            tableMapping.ColumnMappings.Add("CreditForward", "CreditForward")
            tableMapping.ColumnMappings.Add("F4806B1Title", "F4806B1Title")
            tableMapping.ColumnMappings.Add("F4806B1Date", "F4806B1Date")
            tableMapping.ColumnMappings.Add("F4806B1TypeOfIndustry", "F4806B1TypeOfIndustry")
            tableMapping.ColumnMappings.Add("ChangeOfAddress", "ChangeOfAddress")
            tableMapping.ColumnMappings.Add("OrigAmend", "OrigAmend")
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            tableMapping.ColumnMappings.Add("AmendedDate", "AmendedDate")
            tableMapping.ColumnMappings.Add("F4806B1_C2_L10", "F4806B1_C2_L10")
            tableMapping.ColumnMappings.Add("F4806B1_C3_L10", "F4806B1_C3_L10")
            tableMapping.ColumnMappings.Add("F4806B1_C4_L10", "F4806B1_C4_L10")
            tableMapping.ColumnMappings.Add("F4806B1_C5_L10", "F4806B1_C5_L10")
            tableMapping.ColumnMappings.Add("F4806B1_C6_L10", "F4806B1_C6_L10")
            tableMapping.ColumnMappings.Add("F4806B1_C7_L10", "F4806B1_C7_L10")
            tableMapping.ColumnMappings.Add("F4806B1_C1_L10", "F4806B1_C1_L10")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.GarmeVel.My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInf"& _ 
                "o.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPos"& _ 
                "talState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyPhysicalAddress1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.Comp"& _ 
                "anyPhysicalAddress2, tblBasicInfo.CompanyPhysicalCity, tblBasicInfo.CompanyPhys"& _ 
                "icalState, tblBasicInfo.CompanyPhysicalZip, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.CompanyPhone, tblBasicInfo.C"& _ 
                "ompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear, tblBasicInfo.CompanyBankAcct,"& _ 
                " tblBasicInfo.ContactPerson, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.ContactPhone, tblBasicInfo.CreatedBy, tblBas"& _ 
                "icInfo.CreatedDateTime, tblBasicInfo.ContactEmail, tblBasicInfo.CompanyPIN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "        tblBasicInfo.CompanyMuninID, tblBasicInfo.CompanyIndustrialCode, tblF4806B1.F4"& _ 
                "806B1ID, tblF4806B1.EntityID, tblF4806B1.ChangeOfAddress, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.OrigA"& _ 
                "mend, tblF4806B1.F4806B1_C1_L01, tblF4806B1.F4806B1_C1_L02, tblF4806B1.F4806B1_C"& _ 
                "1_L03, tblF4806B1.F4806B1_C1_L04, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.F4806B1_C1_L05, tblF4806B1.F4806B1_"& _ 
                "C1_L06, tblF4806B1.F4806B1_C1_L07, tblF4806B1.F4806B1_C1_L08, tblF4806B1.F4806B1"& _ 
                "_C1_L09, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.F4806B1_C2_L01, tblF4806B1.F4806B1_C2_L02, tblF4806B1.F4"& _ 
                "806B1_C2_L03, tblF4806B1.F4806B1_C2_L04, tblF4806B1.F4806B1_C2_L05, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblF4806B1.F4806B1_C2_L06, tblF4806B1.F4806B1_C2_L07, tblF4806B1.F4806B1_C2_L08, "& _ 
                "tblF4806B1.F4806B1_C2_L09, tblF4806B1.F4806B1_C3_L01, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.F4806B1_C3_L02, tblF4"& _ 
                "806B1.F4806B1_C3_L03, tblF4806B1.F4806B1_C3_L04, tblF4806B1.F4806B1_C3_L05, tblF4"& _ 
                "806B1.F4806B1_C3_L06, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.F4806B1_C3_L07, tblF4806B1.F4806B1_C3_L08, t"& _ 
                "blF4806B1.F4806B1_C3_L09, tblF4806B1.F4806B1_C4_L01, tblF4806B1.F4806B1_C4_L02, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblF4806B1.F4806B1_C4_L03, tblF4806B1.F4806B1_C4_L04, tblF4806B1.F4806B1_C4_L05, "& _ 
                "tblF4806B1.F4806B1_C4_L06, tblF4806B1.F4806B1_C4_L07, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.F4806B1_C4_L08, tblF4"& _ 
                "806B1.F4806B1_C4_L09, tblF4806B1.F4806B1_C5_L01, tblF4806B1.F4806B1_C5_L02, tblF4"& _ 
                "806B1.F4806B1_C5_L03, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.F4806B1_C5_L04, tblF4806B1.F4806B1_C5_L05, t"& _ 
                "blF4806B1.F4806B1_C5_L06, tblF4806B1.F4806B1_C5_L07, tblF4806B1.F4806B1_C5_L08, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblF4806B1.F4806B1_C5_L09, tblF4806B1.F4806B1_C6_L01, tblF4806B1.F4806B1_C6_L02, "& _ 
                "tblF4806B1.F4806B1_C6_L03, tblF4806B1.F4806B1_C6_L04, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.F4806B1_C6_L05, tblF4"& _ 
                "806B1.F4806B1_C6_L06, tblF4806B1.F4806B1_C6_L07, tblF4806B1.F4806B1_C6_L08, tblF4"& _ 
                "806B1.F4806B1_C6_L09, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.F4806B1_C7_L01, tblF4806B1.F4806B1_C7_L02, t"& _ 
                "blF4806B1.F4806B1_C7_L03, tblF4806B1.F4806B1_C7_L04, tblF4806B1.F4806B1_C7_L05, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblF4806B1.F4806B1_C7_L06, tblF4806B1.F4806B1_C7_L07, tblF4806B1.F4806B1_C7_L08, "& _ 
                "tblF4806B1.F4806B1_C7_L09, tblF4806B1.TaxPaid01, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.TaxPaid02, tblF4806B1.Ta"& _ 
                "xPaid03, tblF4806B1.TaxPaid04, tblF4806B1.TaxPaid05, tblF4806B1.TaxPaid06, tblF4"& _ 
                "806B1.TaxPaid07, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.TaxPaid08, tblF4806B1.TaxPaid09, tblF4806B1.Tax"& _ 
                "Paid10, tblF4806B1.TaxPaid11, tblF4806B1.TaxPaid12, tblF4806B1.TaxPaidTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF"& _ 
                "4806B1.TaxWith01, tblF4806B1.TaxWith02, tblF4806B1.TaxWith03, tblF4806B1.TaxWith0"& _ 
                "4, tblF4806B1.TaxWith05, tblF4806B1.TaxWith06, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.TaxWith07, tblF4806B1.TaxWith"& _ 
                "08, tblF4806B1.TaxWith09, tblF4806B1.TaxWith10, tblF4806B1.TaxWith11, tblF4806B1."& _ 
                "TaxWith12, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.TaxWithTotal, tblF4806B1.TaxDep01, tblF4806B1.TaxDep02, "& _ 
                "tblF4806B1.TaxDep03, tblF4806B1.TaxDep04, tblF4806B1.TaxDep05, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.TaxDep06, tblF4806"& _ 
                "B1.TaxDep07, tblF4806B1.TaxDep08, tblF4806B1.TaxDep09, tblF4806B1.TaxDep10, tblF4"& _ 
                "806B1.TaxDep11, tblF4806B1.TaxDep12, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.TaxDepTotal, tblF4806B1.Diff"& _ 
                "01, tblF4806B1.Diff02, tblF4806B1.Diff03, tblF4806B1.Diff04, tblF4806B1.Diff05, t"& _ 
                "blF4806B1.Diff06, tblF4806B1.Diff07, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.Diff08, tblF4806B1.Diff09, tblF4"& _ 
                "806B1.Diff10, tblF4806B1.Diff11, tblF4806B1.Diff12, tblF4806B1.DiffTotal, tblF480"& _ 
                "6B1.AmountToPaid, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.CreditForward, tblF4806B1.F4806B1Title, tblF480"& _ 
                "6B1.F4806B1Date, tblF4806B1.F4806B1TypeOfIndustry, tblF4806B1.AmendedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblF4806B1.F4806B1_C2_L10, tblF4806B1.F4806B1_C3_L10, tblF4806B1.F4806B1_C4_L10, "& _ 
                "tblF4806B1.F4806B1_C5_L10, tblF4806B1.F4806B1_C6_L10, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1.F4806B1_C7_L10, tblF4"& _ 
                "806B1.F4806B1_C1_L10"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            (tblBasicInfo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF4806B1 ON tblBasicIn"& _ 
                "fo.EntityID = tblF4806B1.EntityID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblF4806B1.EntityID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblRptF4806B1DataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (EntityID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
