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
    Public Class tblElectronicFilingTableAdapter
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
            tableMapping.DataSetTable = "tblElectronicFiling"
            tableMapping.ColumnMappings.Add("F4807CID", "F4807CID")
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            tableMapping.ColumnMappings.Add("PayeeID", "PayeeID")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("SocialSecurityNo", "SocialSecurityNo")
            tableMapping.ColumnMappings.Add("PayeeCode", "PayeeCode")
            tableMapping.ColumnMappings.Add("PayeeAddress1", "PayeeAddress1")
            tableMapping.ColumnMappings.Add("PayeeAddress2", "PayeeAddress2")
            tableMapping.ColumnMappings.Add("PayeeCity", "PayeeCity")
            tableMapping.ColumnMappings.Add("PayeeState", "PayeeState")
            tableMapping.ColumnMappings.Add("PayeeZip", "PayeeZip")
            tableMapping.ColumnMappings.Add("TypeOfBusiness", "TypeOfBusiness")
            tableMapping.ColumnMappings.Add("BankAcctNumber", "BankAcctNumber")
            tableMapping.ColumnMappings.Add("optFormDist", "optFormDist")
            tableMapping.ColumnMappings.Add("optPlan", "optPlan")
            tableMapping.ColumnMappings.Add("DistributionCode", "DistributionCode")
            tableMapping.ColumnMappings.Add("ControlNumber", "ControlNumber")
            tableMapping.ColumnMappings.Add("F4807CAmended", "F4807CAmended")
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
            tableMapping.ColumnMappings.Add("ContactEmail", "ContactEmail")
            tableMapping.ColumnMappings.Add("CompanyPIN", "CompanyPIN")
            tableMapping.ColumnMappings.Add("CompanyIndustrialCode", "CompanyIndustrialCode")
            tableMapping.ColumnMappings.Add("Paid1", "Paid1")
            tableMapping.ColumnMappings.Add("Paid2", "Paid2")
            tableMapping.ColumnMappings.Add("Paid3", "Paid3")
            tableMapping.ColumnMappings.Add("Paid4", "Paid4")
            tableMapping.ColumnMappings.Add("Paid5", "Paid5")
            tableMapping.ColumnMappings.Add("Paid6", "Paid6")
            tableMapping.ColumnMappings.Add("Paid7", "Paid7")
            tableMapping.ColumnMappings.Add("Paid8", "Paid8")
            tableMapping.ColumnMappings.Add("Paid9", "Paid9")
            tableMapping.ColumnMappings.Add("Paid10", "Paid10")
            tableMapping.ColumnMappings.Add("Paid11", "Paid11")
            tableMapping.ColumnMappings.Add("Paid12", "Paid12")
            tableMapping.ColumnMappings.Add("Paid13", "Paid13")
            tableMapping.ColumnMappings.Add("AmendedDate", "AmendedDate")
            tableMapping.ColumnMappings.Add("Paid14", "Paid14")
            tableMapping.ColumnMappings.Add("Paid15A", "Paid15A")
            tableMapping.ColumnMappings.Add("Paid15B", "Paid15B")
            tableMapping.ColumnMappings.Add("Paid15C", "Paid15C")
            tableMapping.ColumnMappings.Add("Paid15D", "Paid15D")
            tableMapping.ColumnMappings.Add("Paid15E", "Paid15E")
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
            Me._commandCollection(0).CommandText = "SELECT        qryF4807C_Corr.F4807CID, qryF4807C_Corr.EntityID, qryF4807C_Corr.Pa"& _ 
                "yeeID, qryF4807C_Corr.Name, qryF4807C_Corr.SocialSecurityNo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         qryF4807C_Corr.Pa"& _ 
                "yeeCode, qryF4807C_Corr.PayeeAddress1, qryF4807C_Corr.PayeeAddress2, qryF4807C_C"& _ 
                "orr.PayeeCity, qryF4807C_Corr.PayeeState, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         qryF4807C_Corr.Pa"& _ 
                "yeeZip, qryF4807C_Corr.TypeOfBusiness, qryF4807C_Corr.BankAcctNumber, qryF4807C_C"& _ 
                "orr.optFormDist, qryF4807C_Corr.optPlan, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         qryF4807C_Corr.Pa"& _ 
                "id1, qryF4807C_Corr.Paid2, qryF4807C_Corr.Paid3, qryF4807C_Corr.Paid4, qryF4807C_"& _ 
                "Corr.Paid5, qryF4807C_Corr.Paid6, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         qryF4807C_Corr.Pa"& _ 
                "id7, qryF4807C_Corr.Paid8, qryF4807C_Corr.Paid9, qryF4807C_Corr.Paid10, qryF4807C"& _ 
                "_Corr.Paid11, qryF4807C_Corr.Paid12, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         qryF4807C_Corr.Pa"& _ 
                "id13, qryF4807C_Corr.DistributionCode, qryF4807C_Corr.ControlNumber, qryF4807C_Co"& _ 
                "rr.F4807CAmended, tblBasicInfo.CompanyName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblBasicInfo.Com"& _ 
                "panyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddre"& _ 
                "ss2, tblBasicInfo.CompanyPostalCity, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblBasicInfo.Com"& _ 
                "panyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyPhysicalAddre"& _ 
                "ss1, tblBasicInfo.CompanyPhysicalAddress2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblBasicInfo.Com"& _ 
                "panyPhysicalCity, tblBasicInfo.CompanyPhysicalState, tblBasicInfo.CompanyPhysical"& _ 
                "Zip, tblBasicInfo.CompanyPhone, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblBasicInfo.Compa"& _ 
                "nyTypeofBusiness, tblBasicInfo.CompanyTaxYear, tblBasicInfo.CompanyBankAcct, tblB"& _ 
                "asicInfo.ContactPerson, tblBasicInfo.ContactPhone, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tbl"& _ 
                "BasicInfo.ContactEmail, tblBasicInfo.CompanyPIN, tblBasicInfo.CompanyIndustrialCo"& _ 
                "de, qryF4807C_Corr.AmendedDate, qryF4807C_Corr.Paid14, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         qryF4"& _ 
                "807C_Corr.Paid15A, qryF4807C_Corr.Paid15B, qryF4807C_Corr.Paid15C, qryF4807C_Corr"& _ 
                ".Paid15D, qryF4807C_Corr.Paid15E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (qryF4807C_ElectronicFiling AS qryF4807C_Corr INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         "& _ 
                "tblBasicInfo ON qryF4807C_Corr.EntityID = tblBasicInfo.EntityID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (qryF4807C_Co"& _ 
                "rr.EntityID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblElectronicFilingDataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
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
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblF4807C_NoCorrTableAdapter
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
            tableMapping.DataSetTable = "tblF4807C_NoCorr"
            tableMapping.ColumnMappings.Add("PayeeID", "PayeeID")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("SocialSecurityNo", "SocialSecurityNo")
            tableMapping.ColumnMappings.Add("PayeeAddress1", "PayeeAddress1")
            tableMapping.ColumnMappings.Add("PayeeAddress2", "PayeeAddress2")
            tableMapping.ColumnMappings.Add("PayeeCity", "PayeeCity")
            tableMapping.ColumnMappings.Add("PayeeState", "PayeeState")
            tableMapping.ColumnMappings.Add("PayeeZip", "PayeeZip")
            tableMapping.ColumnMappings.Add("TypeOfBusiness", "TypeOfBusiness")
            tableMapping.ColumnMappings.Add("AcctNumber", "AcctNumber")
            tableMapping.ColumnMappings.Add("F4807CID", "F4807CID")
            tableMapping.ColumnMappings.Add("optFormDist", "optFormDist")
            tableMapping.ColumnMappings.Add("optPlan", "optPlan")
            tableMapping.ColumnMappings.Add("DistributionCode", "DistributionCode")
            tableMapping.ColumnMappings.Add("AccountID", "AccountID")
            tableMapping.ColumnMappings.Add("ControlNo", "ControlNo")
            tableMapping.ColumnMappings.Add("Paid1", "Paid1")
            tableMapping.ColumnMappings.Add("Paid2", "Paid2")
            tableMapping.ColumnMappings.Add("Paid3", "Paid3")
            tableMapping.ColumnMappings.Add("Paid4", "Paid4")
            tableMapping.ColumnMappings.Add("Paid5", "Paid5")
            tableMapping.ColumnMappings.Add("Paid6", "Paid6")
            tableMapping.ColumnMappings.Add("Paid7", "Paid7")
            tableMapping.ColumnMappings.Add("Paid8", "Paid8")
            tableMapping.ColumnMappings.Add("Paid9", "Paid9")
            tableMapping.ColumnMappings.Add("Paid10", "Paid10")
            tableMapping.ColumnMappings.Add("Paid11", "Paid11")
            tableMapping.ColumnMappings.Add("Paid12", "Paid12")
            tableMapping.ColumnMappings.Add("Paid13", "Paid13")
            tableMapping.ColumnMappings.Add("Paid14", "Paid14")
            tableMapping.ColumnMappings.Add("Paid15A", "Paid15A")
            tableMapping.ColumnMappings.Add("Paid15B", "Paid15B")
            tableMapping.ColumnMappings.Add("Paid15C", "Paid15C")
            tableMapping.ColumnMappings.Add("Paid15D", "Paid15D")
            tableMapping.ColumnMappings.Add("Paid15E", "Paid15E")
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
            Me._commandCollection(0).CommandText = "SELECT        tblPayees.PayeeID, tblPayees.Name, tblPayees.SocialSecurityNo"& _ 
                ", tblPayees.PayeeAddress1, tblPayees.PayeeAddress2, tblPayees.PayeeCity, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblP"& _ 
                "ayees.PayeeState, tblPayees.PayeeZip, tblPayees.TypeOfBusiness, tblPayeesAccts.Ac"& _ 
                "ctNumber, tblF4807C.F4807CID, tblF4807C.optFormDist, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF48"& _ 
                "07C.optPlan, tblF4807C.Paid1, tblF4807C.Paid2, tblF4807C.Paid3, tblF4807C.Paid4, "& _ 
                "tblF4807C.Paid5, tblF4807C.Paid6, tblF4807C.Paid7, tblF4807C.Paid8, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "& _ 
                " tblF4807C.Paid9, tblF4807C.Paid10, tblF4807C.Paid11, tblF4807C.Paid12, tblF4807C"& _ 
                ".Paid13, tblF4807C.DistributionCode, tblF4807C.AccountID, tblF4807C.ControlNo, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF4807C.Paid14, tblF4807C.Paid15A, tblF4807C.Paid15B, tblF48"& _ 
                "07C.Paid15C, tblF4807C.Paid15D, tblF4807C.Paid15E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (((tblF4807C INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblPayees ON tblF4807C.PayeeID = tblPayees.PayeeID) LEFT OUTER JO"& _ 
                "IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblF4807Cc ON tblF4807C.F4807CID = tblF4807Cc.F4807CID) LEFT OUTER"& _ 
                " JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         tblPayeesAccts ON tblF4807C.AccountID = tblPayeesAccts.AcctID)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (tblPayees.EntityID = ?) AND (tblF4807Cc.F4807CcID IS NULL) AND (tblF48"& _ 
                "07C.EFiled = - 1)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY tblPayees.SocialSecurityNo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4807C_NoCorrDataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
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
