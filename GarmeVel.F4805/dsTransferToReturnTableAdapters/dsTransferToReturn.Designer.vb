Namespace dsTransferToReturnTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblSummaryTableAdapter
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
            tableMapping.DataSetTable = "tblSummary"
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("CompanyIDNumber", "CompanyIDNumber")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress1", "CompanyPostalAddress1")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress2", "CompanyPostalAddress2")
            tableMapping.ColumnMappings.Add("CompanyPostalCity", "CompanyPostalCity")
            tableMapping.ColumnMappings.Add("CompanyPostalState", "CompanyPostalState")
            tableMapping.ColumnMappings.Add("CompanyPostalZip", "CompanyPostalZip")
            tableMapping.ColumnMappings.Add("CompanyTaxYear", "CompanyTaxYear")
            tableMapping.ColumnMappings.Add("F4806Paid01", "F4806Paid01")
            tableMapping.ColumnMappings.Add("F4806Paid02", "F4806Paid02")
            tableMapping.ColumnMappings.Add("F4806Paid03", "F4806Paid03")
            tableMapping.ColumnMappings.Add("F4806Paid04", "F4806Paid04")
            tableMapping.ColumnMappings.Add("F4806Paid05", "F4806Paid05")
            tableMapping.ColumnMappings.Add("F4806Paid06", "F4806Paid06")
            tableMapping.ColumnMappings.Add("F4806Paid07", "F4806Paid07")
            tableMapping.ColumnMappings.Add("F4806Paid08", "F4806Paid08")
            tableMapping.ColumnMappings.Add("F4806Paid09", "F4806Paid09")
            tableMapping.ColumnMappings.Add("F4806Paid10", "F4806Paid10")
            tableMapping.ColumnMappings.Add("F4806With01", "F4806With01")
            tableMapping.ColumnMappings.Add("F4806With02", "F4806With02")
            tableMapping.ColumnMappings.Add("F4806With03", "F4806With03")
            tableMapping.ColumnMappings.Add("F4806With04", "F4806With04")
            tableMapping.ColumnMappings.Add("F4806With05", "F4806With05")
            tableMapping.ColumnMappings.Add("F4806With06", "F4806With06")
            tableMapping.ColumnMappings.Add("F4806With07", "F4806With07")
            tableMapping.ColumnMappings.Add("F4806With08", "F4806With08")
            tableMapping.ColumnMappings.Add("F4806With09", "F4806With09")
            tableMapping.ColumnMappings.Add("F4806With10", "F4806With10")
            tableMapping.ColumnMappings.Add("FormsCount", "FormsCount")
            tableMapping.ColumnMappings.Add("F4806XType", "F4806XType")
            tableMapping.ColumnMappings.Add("CompanyTypeofBusiness", "CompanyTypeofBusiness")
            tableMapping.ColumnMappings.Add("F4806Paid11", "F4806Paid11")
            tableMapping.ColumnMappings.Add("F4806With11", "F4806With11")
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
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTaxYear, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      SUM(tblF4806X.F4806Paid01) AS F4806Paid01, SUM(tblF4806X.F4806Paid02) AS F4806Paid02, SUM(tblF4806X.F4806Paid03) AS F4806Paid03, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      SUM(tblF4806X.F4806Paid04) AS F4806Paid04, SUM(tblF4806X.F4806Paid05) AS F4806Paid05, SUM(tblF4806X.F4806Paid06) AS F4806Paid06, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      SUM(tblF4806X.F4806Paid07) AS F4806Paid07, SUM(tblF4806X.F4806Paid08) AS F4806Paid08, SUM(tblF4806X.F4806Paid09) AS F4806Paid09, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      SUM(tblF4806X.F4806Paid10) AS F4806Paid10, SUM(tblF4806X.F4806Paid11) AS F4806Paid11, SUM(tblF4806X.F4806With01) AS F4806With01, SUM(tblF4806X.F4806With02) AS F4806With02, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      SUM(tblF4806X.F4806With03) AS F4806With03, SUM(tblF4806X.F4806With04) AS F4806With04, SUM(tblF4806X.F4806With05) AS F4806With05, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      SUM(tblF4806X.F4806With06) AS F4806With06, SUM(tblF4806X.F4806With07) AS F4806With07, SUM(tblF4806X.F4806With08) AS F4806With08, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      SUM(tblF4806X.F4806With09) AS F4806With09, SUM(tblF4806X.F4806With10) AS F4806With10, SUM(tblF4806X.F4806With11) AS F4806With11, COUNT(tblF4806X.F4806XID) AS FormsCount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblF4806X.F4806XType, tblBasicInfo.CompanyTypeofBusiness"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         (tblF4806X INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblBasicInfo ON tblF4806X.EntityID = tblBasicInfo.EntityID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (tblF4806X.EntityID = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "GROUP BY tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTaxYear, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      tblF4806X.F4806XType, tblBasicInfo.CompanyTypeofBusiness"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTaxYear, SUM(tblF4806X.F4806Paid01) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         AS F4806Paid01, SUM(tblF4806X.F4806Paid02) AS F4806Paid02, SUM(tblF4806X.F4806Paid03) AS F4806Paid03, SUM(tblF4806X.F4806Paid04) AS F4806Paid04, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SUM(tblF4806X.F4806Paid05) AS F4806Paid05, SUM(tblF4806X.F4806Paid06) AS F4806Paid06, SUM(tblF4806X.F4806Paid07) AS F4806Paid07, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SUM(tblF4806X.F4806Paid08) AS F4806Paid08, SUM(tblF4806X.F4806Paid09) AS F4806Paid09, SUM(tblF4806X.F4806Paid10) AS F4806Paid10, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SUM(tblF4806X.F4806Paid11) AS F4806Paid11, SUM(tblF4806X.F4806With01) AS F4806With01, SUM(tblF4806X.F4806With02) AS F4806With02, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SUM(tblF4806X.F4806With03) AS F4806With03, SUM(tblF4806X.F4806With04) AS F4806With04, SUM(tblF4806X.F4806With05) AS F4806With05, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SUM(tblF4806X.F4806With06) AS F4806With06, SUM(tblF4806X.F4806With07) AS F4806With07, SUM(tblF4806X.F4806With08) AS F4806With08, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SUM(tblF4806X.F4806With09) AS F4806With09, SUM(tblF4806X.F4806With10) AS F4806With10, SUM(tblF4806X.F4806With11) AS F4806With11, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         COUNT(tblF4806X.F4806XID) AS FormsCount, tblF4806X.F4806XType, tblBasicInfo.CompanyTypeofBusiness"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            (tblF4806X INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo ON tblF4806X.EntityID = tblBasicInfo.EntityID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (tblF4806X.EntityID = ?) AND (tblF4806X.F4806XType = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "GROUP BY tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTaxYear, tblF4806X.F4806XType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyTypeofBusiness"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F4806XType", Global.System.Data.OleDb.OleDbType.WChar, 4, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F4806XType", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsTransferToReturn.tblSummaryDataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFormType(ByVal dataTable As dsTransferToReturn.tblSummaryDataTable, ByVal EntityID As Global.System.Nullable(Of Integer), ByVal F4806XType As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (EntityID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F4806XType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(F4806XType,String)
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
    Public Class tblSummary7CTableAdapter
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
            tableMapping.DataSetTable = "tblSummary7C"
            tableMapping.ColumnMappings.Add("FormCount", "FormCount")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("CompanyIDNumber", "CompanyIDNumber")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress1", "CompanyPostalAddress1")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress2", "CompanyPostalAddress2")
            tableMapping.ColumnMappings.Add("CompanyPostalCity", "CompanyPostalCity")
            tableMapping.ColumnMappings.Add("CompanyPostalState", "CompanyPostalState")
            tableMapping.ColumnMappings.Add("CompanyPostalZip", "CompanyPostalZip")
            tableMapping.ColumnMappings.Add("CompanyTypeofBusiness", "CompanyTypeofBusiness")
            tableMapping.ColumnMappings.Add("CompanyTaxYear", "CompanyTaxYear")
            tableMapping.ColumnMappings.Add("Paid4", "Paid4")
            tableMapping.ColumnMappings.Add("Paid5", "Paid5")
            tableMapping.ColumnMappings.Add("Paid6", "Paid6")
            tableMapping.ColumnMappings.Add("Paid8", "Paid8")
            tableMapping.ColumnMappings.Add("Paid9", "Paid9")
            tableMapping.ColumnMappings.Add("Paid7", "Paid7")
            tableMapping.ColumnMappings.Add("Paid10", "Paid10")
            tableMapping.ColumnMappings.Add("Paid13", "Paid13")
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
            Me._commandCollection(0).CommandText = "SELECT        COUNT(tblF4807C.F4807CID) AS FormCount, SUM(tblF4807C.Paid4) AS Paid4, SUM(tblF4807C.Paid5) AS Paid5, SUM(tblF4807C.Paid6) AS Paid6, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SUM(tblF4807C.Paid7) AS Paid7, SUM(tblF4807C.Paid8) AS Paid8, SUM(tblF4807C.Paid9) AS Paid9, SUM(tblF4807C.Paid10) AS Paid10, SUM(tblF4807C.Paid11) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         AS Paid11, SUM(tblF4807C.Paid13) AS Paid13, tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyPostalAddress2, tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyTypeofBusiness, tblBasicInfo.CompanyTaxYear"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            ((tblF4807C INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayees ON tblF4807C.PayeeID = tblPayees.PayeeID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo ON tblF4807C.EntityID = tblBasicInfo.EntityID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (tblF4807C.EntityID = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "GROUP BY tblBasicInfo.CompanyName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.CompanyPostalAddress1, tblBasicInfo.CompanyPostalAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyPostalCity, tblBasicInfo.CompanyPostalState, tblBasicInfo.CompanyPostalZip, tblBasicInfo.CompanyTypeofBusiness, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblBasicInfo.CompanyTaxYear"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsTransferToReturn.tblSummary7CDataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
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
