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
    Public Class tblF4805_rptTableAdapter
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
            tableMapping.DataSetTable = "tblF4805_rpt"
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
            tableMapping.ColumnMappings.Add("CreatedBy", "CreatedBy")
            tableMapping.ColumnMappings.Add("CreatedDateTime", "CreatedDateTime")
            tableMapping.ColumnMappings.Add("CompanyPIN", "CompanyPIN")
            tableMapping.ColumnMappings.Add("CompanyMuninID", "CompanyMuninID")
            tableMapping.ColumnMappings.Add("CompanyIndustrialCode", "CompanyIndustrialCode")
            tableMapping.ColumnMappings.Add("F4805ID", "F4805ID")
            tableMapping.ColumnMappings.Add("F4805Duplicate", "F4805Duplicate")
            tableMapping.ColumnMappings.Add("F4805Amended", "F4805Amended")
            tableMapping.ColumnMappings.Add("F4805NumberOfDocuments", "F4805NumberOfDocuments")
            tableMapping.ColumnMappings.Add("F4805AmountWithheld", "F4805AmountWithheld")
            tableMapping.ColumnMappings.Add("F4805TotalAmountPaid", "F4805TotalAmountPaid")
            tableMapping.ColumnMappings.Add("F4805Date", "F4805Date")
            tableMapping.ColumnMappings.Add("F4805Title", "F4805Title")
            tableMapping.ColumnMappings.Add("TypeOf480", "TypeOf480")
            tableMapping.ColumnMappings.Add("ContactPerson", "ContactPerson")
            tableMapping.ColumnMappings.Add("ContactPhone", "ContactPhone")
            tableMapping.ColumnMappings.Add("ContactEmail", "ContactEmail")
            tableMapping.ColumnMappings.Add("CompanyTypeofBusiness1", "CompanyTypeofBusiness1")
            tableMapping.ColumnMappings.Add("F4805Duplicate1", "F4805Duplicate1")
            tableMapping.ColumnMappings.Add("F4805Amended1", "F4805Amended1")
            tableMapping.ColumnMappings.Add("TypeOf4801", "TypeOf4801")
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            tableMapping.ColumnMappings.Add("AmendedDate", "AmendedDate")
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
            Me._commandCollection(0).CommandText = "SELECT     tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasi"& _ 
                "cInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblBasicInfo.CompanyPostal"& _ 
                "City, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInf"& _ 
                "o.CompanyPhysicalAddress1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblBasicInfo.CompanyPhysicalAddress2, tblBasicInfo.Company"& _ 
                "PhysicalCity, tblBasicInfo.CompanyPhysicalState, tblBasicInfo.CompanyPhysicalZip,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblBasicInfo.CompanyPhone, tblBasicInfo.CompanyTypeofBusiness, tb"& _ 
                "lBasicInfo.CompanyTaxYear, tblBasicInfo.CompanyBankAcct, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblBasicInfo.ContactPerson,"& _ 
                " tblBasicInfo.ContactPhone, tblBasicInfo.CreatedBy, tblBasicInfo.CreatedDateTime,"& _ 
                " tblBasicInfo.ContactEmail, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblBasicInfo.CompanyPIN, tblBasicInfo.CompanyMuninID, tblBasic"& _ 
                "Info.CompanyIndustrialCode, tblF4805.F4805ID, tblF4805.F4805Duplicate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblF4805.F"& _ 
                "4805Amended, tblF4805.F4805NumberOfDocuments, tblF4805.F4805AmountWithheld, tblF4"& _ 
                "805.F4805TotalAmountPaid, tblF4805.F4805Date, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblF4805.F4805Title, tblF4805.T"& _ 
                "ypeOf480, tblF4805.EntityID, tblBasicInfo.CompanyTypeofBusiness AS CompanyTypeof"& _ 
                "Business1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblF4805.F4805Duplicate AS F4805Duplicate1, tblF4805.F4805Amended AS "& _ 
                "F4805Amended1, tblF4805.TypeOf480 AS TypeOf4801, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblF4805.AmendedDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"F"& _ 
                "ROM         (tblBasicInfo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      tblF4805 ON tblBasicInfo.EntityID = tblF480"& _ 
                "5.EntityID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (tblF4805.F4805ID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4805ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F4805ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF4805_rptDataTable, ByVal F4805ID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(F4805ID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
