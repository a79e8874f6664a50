Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF48030PartITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FormCount(ByVal EntityID As Global.System.Nullable(Of Short)) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            If (EntityID.HasValue = true) Then
                command.Parameters(0).Value = CType(EntityID.Value,Short)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblRptF48030TableAdapter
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
            tableMapping.DataSetTable = "tblRptF48030"
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("CompanyIDNumber", "CompanyIDNumber")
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
            tableMapping.ColumnMappings.Add("ContactPerson", "ContactPerson")
            tableMapping.ColumnMappings.Add("ContactPhone", "ContactPhone")
            tableMapping.ColumnMappings.Add("CreatedBy", "CreatedBy")
            tableMapping.ColumnMappings.Add("CreatedDateTime", "CreatedDateTime")
            tableMapping.ColumnMappings.Add("ContactEmail", "ContactEmail")
            tableMapping.ColumnMappings.Add("CompanyPIN", "CompanyPIN")
            tableMapping.ColumnMappings.Add("CompanyMuninID", "CompanyMuninID")
            tableMapping.ColumnMappings.Add("CompanyIndustrialCode", "CompanyIndustrialCode")
            tableMapping.ColumnMappings.Add("F48030ID", "F48030ID")
            tableMapping.ColumnMappings.Add("ChangeOfAddress", "ChangeOfAddress")
            tableMapping.ColumnMappings.Add("SameAsPostal", "SameAsPostal")
            tableMapping.ColumnMappings.Add("F48030_C1_L01", "F48030_C1_L01")
            tableMapping.ColumnMappings.Add("F48030_C1_L02", "F48030_C1_L02")
            tableMapping.ColumnMappings.Add("F48030_C1_L03", "F48030_C1_L03")
            tableMapping.ColumnMappings.Add("F48030_C1_L04", "F48030_C1_L04")
            tableMapping.ColumnMappings.Add("F48030_C1_L05", "F48030_C1_L05")
            tableMapping.ColumnMappings.Add("F48030_C1_L06", "F48030_C1_L06")
            tableMapping.ColumnMappings.Add("F48030_C1_L07", "F48030_C1_L07")
            tableMapping.ColumnMappings.Add("F48030_C1_L08", "F48030_C1_L08")
            tableMapping.ColumnMappings.Add("F48030_C1_Total", "F48030_C1_Total")
            tableMapping.ColumnMappings.Add("F48030_C1_L09", "F48030_C1_L09")
            tableMapping.ColumnMappings.Add("F48030_C1_L10", "F48030_C1_L10")
            tableMapping.ColumnMappings.Add("F48030_C2_L01", "F48030_C2_L01")
            tableMapping.ColumnMappings.Add("F48030_C2_L02", "F48030_C2_L02")
            tableMapping.ColumnMappings.Add("F48030_C2_L03", "F48030_C2_L03")
            tableMapping.ColumnMappings.Add("F48030_C2_L04", "F48030_C2_L04")
            tableMapping.ColumnMappings.Add("F48030_C2_L06", "F48030_C2_L06")
            tableMapping.ColumnMappings.Add("F48030_C2_L05", "F48030_C2_L05")
            tableMapping.ColumnMappings.Add("F48030_C2_L07", "F48030_C2_L07")
            tableMapping.ColumnMappings.Add("F48030_C2_L08", "F48030_C2_L08")
            tableMapping.ColumnMappings.Add("F48030_C2_L09", "F48030_C2_L09")
            tableMapping.ColumnMappings.Add("F48030_C2_L10", "F48030_C2_L10")
            tableMapping.ColumnMappings.Add("F48030_C2_Total", "F48030_C2_Total")
            tableMapping.ColumnMappings.Add("F48030_C3_L01", "F48030_C3_L01")
            tableMapping.ColumnMappings.Add("F48030_C3_L02", "F48030_C3_L02")
            tableMapping.ColumnMappings.Add("F48030_C3_L03", "F48030_C3_L03")
            tableMapping.ColumnMappings.Add("F48030_C3_L04", "F48030_C3_L04")
            tableMapping.ColumnMappings.Add("F48030_C3_L05", "F48030_C3_L05")
            tableMapping.ColumnMappings.Add("F48030_C3_L06", "F48030_C3_L06")
            tableMapping.ColumnMappings.Add("F48030_C3_L07", "F48030_C3_L07")
            tableMapping.ColumnMappings.Add("F48030_C3_L08", "F48030_C3_L08")
            tableMapping.ColumnMappings.Add("F48030_C3_L09", "F48030_C3_L09")
            tableMapping.ColumnMappings.Add("F48030_C3_L10", "F48030_C3_L10")
            tableMapping.ColumnMappings.Add("F48030_C4_L01", "F48030_C4_L01")
            tableMapping.ColumnMappings.Add("F48030_C4_L02", "F48030_C4_L02")
            tableMapping.ColumnMappings.Add("F48030_C4_L03", "F48030_C4_L03")
            tableMapping.ColumnMappings.Add("F48030_C4_L04", "F48030_C4_L04")
            tableMapping.ColumnMappings.Add("F48030_C4_L05", "F48030_C4_L05")
            tableMapping.ColumnMappings.Add("F48030_C4_L06", "F48030_C4_L06")
            tableMapping.ColumnMappings.Add("F48030_C4_L07", "F48030_C4_L07")
            tableMapping.ColumnMappings.Add("F48030_C4_L09", "F48030_C4_L09")
            tableMapping.ColumnMappings.Add("F48030_C4_L08", "F48030_C4_L08")
            tableMapping.ColumnMappings.Add("F48030_C4_L10", "F48030_C4_L10")
            tableMapping.ColumnMappings.Add("F48030_C5_L01", "F48030_C5_L01")
            tableMapping.ColumnMappings.Add("F48030_C5_L02", "F48030_C5_L02")
            tableMapping.ColumnMappings.Add("F48030_C5_L03", "F48030_C5_L03")
            tableMapping.ColumnMappings.Add("F48030_C5_L04", "F48030_C5_L04")
            tableMapping.ColumnMappings.Add("F48030_C5_L05", "F48030_C5_L05")
            tableMapping.ColumnMappings.Add("F48030_C5_L06", "F48030_C5_L06")
            tableMapping.ColumnMappings.Add("F48030_C5_L07", "F48030_C5_L07")
            tableMapping.ColumnMappings.Add("F48030_C5_L08", "F48030_C5_L08")
            tableMapping.ColumnMappings.Add("F48030_C5_L09", "F48030_C5_L09")
            tableMapping.ColumnMappings.Add("F48030_C5_L10", "F48030_C5_L10")
            tableMapping.ColumnMappings.Add("F48030_C5_Total", "F48030_C5_Total")
            tableMapping.ColumnMappings.Add("F48030_C6_L01", "F48030_C6_L01")
            tableMapping.ColumnMappings.Add("F48030_C6_L02", "F48030_C6_L02")
            tableMapping.ColumnMappings.Add("F48030_C6_L03", "F48030_C6_L03")
            tableMapping.ColumnMappings.Add("F48030_C6_L04", "F48030_C6_L04")
            tableMapping.ColumnMappings.Add("F48030_C6_L05", "F48030_C6_L05")
            tableMapping.ColumnMappings.Add("F48030_C6_L06", "F48030_C6_L06")
            tableMapping.ColumnMappings.Add("F48030_C6_L07", "F48030_C6_L07")
            tableMapping.ColumnMappings.Add("F48030_C6_L08", "F48030_C6_L08")
            tableMapping.ColumnMappings.Add("F48030_C6_L09", "F48030_C6_L09")
            tableMapping.ColumnMappings.Add("F48030_C6_L10", "F48030_C6_L10")
            tableMapping.ColumnMappings.Add("F48030_C7_L01", "F48030_C7_L01")
            tableMapping.ColumnMappings.Add("F48030_C7_L02", "F48030_C7_L02")
            tableMapping.ColumnMappings.Add("F48030_C7_L03", "F48030_C7_L03")
            tableMapping.ColumnMappings.Add("F48030_C7_L04", "F48030_C7_L04")
            tableMapping.ColumnMappings.Add("F48030_C7_L05", "F48030_C7_L05")
            tableMapping.ColumnMappings.Add("F48030_C7_L06", "F48030_C7_L06")
            tableMapping.ColumnMappings.Add("F48030_C7_L07", "F48030_C7_L07")
            tableMapping.ColumnMappings.Add("F48030_C7_L08", "F48030_C7_L08")
            tableMapping.ColumnMappings.Add("F48030_C7_L09", "F48030_C7_L09")
            tableMapping.ColumnMappings.Add("F48030_C7_L10", "F48030_C7_L10")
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
            tableMapping.ColumnMappings.Add("Amended", "Amended")
            tableMapping.ColumnMappings.Add("F48030TypeOfIndustry", "F48030TypeOfIndustry")
            tableMapping.ColumnMappings.Add("EFiled", "EFiled")
            tableMapping.ColumnMappings.Add("EfiledDate", "EfiledDate")
            tableMapping.ColumnMappings.Add("AmendedDate", "AmendedDate")
            tableMapping.ColumnMappings.Add("F48030_C1_L11", "F48030_C1_L11")
            tableMapping.ColumnMappings.Add("F48030_C2_L11", "F48030_C2_L11")
            tableMapping.ColumnMappings.Add("F48030_C3_L11", "F48030_C3_L11")
            tableMapping.ColumnMappings.Add("F48030_C4_L11", "F48030_C4_L11")
            tableMapping.ColumnMappings.Add("F48030_C5_L11", "F48030_C5_L11")
            tableMapping.ColumnMappings.Add("F48030_C6_L11", "F48030_C6_L11")
            tableMapping.ColumnMappings.Add("F48030_C7_L11", "F48030_C7_L11")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblBasicInfo.EntityID, tblBasicInfo.CompanyName, tblBasicInfo.Com"& _ 
                "panyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAdd"& _ 
                "ress2, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.CompanyPostalCity, tblBasicInfo.Co"& _ 
                "mpanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyPhysicalAdd"& _ 
                "ress1, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.CompanyPhysicalAddress2, tblBasicI"& _ 
                "nfo.CompanyPhysicalCity, tblBasicInfo.CompanyPhysicalState, tblBasicInfo.Company"& _ 
                "PhysicalZip, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.CompanyPhone, tblBasicInfo.Compan"& _ 
                "yTypeofBusiness, tblBasicInfo.CompanyTaxYear, tblBasicInfo.CompanyBankAcct, tblB"& _ 
                "asicInfo.ContactPerson, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.ContactPhone"& _ 
                ", tblBasicInfo.CreatedBy, tblBasicInfo.CreatedDateTime, tblBasicInfo.ContactEmail"& _ 
                ", tblBasicInfo.CompanyPIN, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblBasicInfo.CompanyMuninI"& _ 
                "D, tblBasicInfo.CompanyIndustrialCode, tblF48030.F48030ID, tblF48030.ChangeOfAdd"& _ 
                "ress, tblF48030.SameAsPostal, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C1_L01, "& _ 
                "tblF48030.F48030_C1_L02, tblF48030.F48030_C1_L03, tblF48030.F48030_C1_L04, tblF48"& _ 
                "030.F48030_C1_L05, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C1_L06, tblF48"& _ 
                "030.F48030_C1_L07, tblF48030.F48030_C1_L08, tblF48030.F48030_C1_Total, tblF48030"& _ 
                ".F48030_C1_L09, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C1_L10, tblF48"& _ 
                "030.F48030_C2_L01, tblF48030.F48030_C2_L02, tblF48030.F48030_C2_L03, tblF48030.F4"& _ 
                "8030_C2_L04, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C2_L06, tblF48"& _ 
                "030.F48030_C2_L05, tblF48030.F48030_C2_L07, tblF48030.F48030_C2_L08, tblF48030.F4"& _ 
                "8030_C2_L09, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C2_L10, tblF48"& _ 
                "030.F48030_C2_Total, tblF48030.F48030_C3_L01, tblF48030.F48030_C3_L02, tblF48030."& _ 
                "F48030_C3_L03, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C3_L04, tblF48"& _ 
                "030.F48030_C3_L05, tblF48030.F48030_C3_L06, tblF48030.F48030_C3_L07, tblF48030.F4"& _ 
                "8030_C3_L08, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C3_L09, tblF48"& _ 
                "030.F48030_C3_L10, tblF48030.F48030_C4_L01, tblF48030.F48030_C4_L02, tblF48030.F4"& _ 
                "8030_C4_L03, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C4_L04, tblF48"& _ 
                "030.F48030_C4_L05, tblF48030.F48030_C4_L06, tblF48030.F48030_C4_L07, tblF48030.F4"& _ 
                "8030_C4_L09, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C4_L08, tblF48"& _ 
                "030.F48030_C4_L10, tblF48030.F48030_C5_L01, tblF48030.F48030_C5_L02, tblF48030.F4"& _ 
                "8030_C5_L03, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C5_L04, tblF48"& _ 
                "030.F48030_C5_L05, tblF48030.F48030_C5_L06, tblF48030.F48030_C5_L07, tblF48030.F4"& _ 
                "8030_C5_L08, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C5_L09, tblF48"& _ 
                "030.F48030_C5_L10, tblF48030.F48030_C5_Total, tblF48030.F48030_C6_L01, tblF48030"& _ 
                ".F48030_C6_L02, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C6_L03, tblF48"& _ 
                "030.F48030_C6_L04, tblF48030.F48030_C6_L05, tblF48030.F48030_C6_L06, tblF48030.F4"& _ 
                "8030_C6_L07, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C6_L08, tblF48"& _ 
                "030.F48030_C6_L09, tblF48030.F48030_C6_L10, tblF48030.F48030_C7_L01, tblF48030.F4"& _ 
                "8030_C7_L02, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C7_L03, tblF48"& _ 
                "030.F48030_C7_L04, tblF48030.F48030_C7_L05, tblF48030.F48030_C7_L06, tblF48030.F4"& _ 
                "8030_C7_L07, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C7_L08, tblF48"& _ 
                "030.F48030_C7_L09, tblF48030.F48030_C7_L10, tblF48030.TaxPaid01, tblF48030.TaxPai"& _ 
                "d02, tblF48030.TaxPaid03, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.TaxPaid04, tblF48"& _ 
                "030.TaxPaid05, tblF48030.TaxPaid06, tblF48030.TaxPaid07, tblF48030.TaxPaid08, tbl"& _ 
                "F48030.TaxPaid09, tblF48030.TaxPaid10, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.TaxPaid11, tblF48"& _ 
                "030.TaxPaid12, tblF48030.TaxPaidTotal, tblF48030.TaxWith01, tblF48030.TaxWith02, "& _ 
                "tblF48030.TaxWith03, tblF48030.TaxWith04, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030"& _ 
                ".TaxWith05, tblF48030.TaxWith06, tblF48030.TaxWith07, tblF48030.TaxWith08, tblF48"& _ 
                "030.TaxWith09, tblF48030.TaxWith10, tblF48030.TaxWith11, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.TaxW"& _ 
                "ith12, tblF48030.TaxWithTotal, tblF48030.TaxDep01, tblF48030.TaxDep02, tblF48030."& _ 
                "TaxDep03, tblF48030.TaxDep04, tblF48030.TaxDep05, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.TaxD"& _ 
                "ep06, tblF48030.TaxDep07, tblF48030.TaxDep08, tblF48030.TaxDep09, tblF48030.TaxDe"& _ 
                "p10, tblF48030.TaxDep11, tblF48030.TaxDep12, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.TaxD"& _ 
                "epTotal, tblF48030.Diff01, tblF48030.Diff02, tblF48030.Diff03, tblF48030.Diff04, "& _ 
                "tblF48030.Diff05, tblF48030.Diff06, tblF48030.Diff07, tblF48030.Diff08, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     tblF48030.Diff09, tblF48030.Diff10, tblF48030.Diff11, tblF48030.Diff12, tblF480"& _ 
                "30.DiffTotal, tblF48030.AmountToPaid, tblF48030.CreditForward, tblF48030.Amended,"& _ 
                " " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030TypeOfIndustry, tblF48030.EFiled, "& _ 
                "tblF48030.EfiledDate, tblF48030.AmendedDate, tblF48030.F48030_C1_L11, tblF48030.F"& _ 
                "48030_C2_L11, " & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblF48030.F48030_C3_L11, tblF48"& _ 
                "030.F48030_C4_L11, tblF48030.F48030_C5_L11, tblF48030.F48030_C6_L11, tblF48030.F4"& _ 
                "8030_C7_L11" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            (tblBasicInfo INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10) &"                         "& _ 
                "tblF48030 ON tblBasicInfo.EntityID = tblF48030.EntityID)" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10) &"WHERE        (tblF48030.EntityID ="& _ 
                " ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblRptF48030DataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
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
