Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF4807DGridViewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblF4807DGridView As tblF4807DGridViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4807DIDNull()
            Me(Me.tabletblF4807DGridView.F4807DIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF4807DcRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblF4807Dc As tblF4807DcDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4807Dc = CType(Me.Table,tblF4807DcDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4807DIDC() As Integer
            Get
                Return CType(Me(Me.tabletblF4807Dc.F4807DIDCColumn),Integer)
            End Get
            Set
                Me(Me.tabletblF4807Dc.F4807DIDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4807DID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.F4807DIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807DID' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.F4807DIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.SocialSecurityNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.PayeeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.PayeeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.PayeeAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.PayeeAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.PayeeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.PayeeAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.PayeeCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.PayeeCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.PayeeStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.PayeeStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeZip() As String
            Get
                If Me.IsPayeeZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.PayeeZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.PayeeZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.TypeOfBusinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.PayeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerNo() As String
            Get
                If Me.IsCustomerNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.CustomerNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.CustomerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line03Acc() As String
            Get
                If Me.IsLine03AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.Line03AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line03AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line03Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line03TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Tot' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line03TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line03Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line03IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Int' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line03IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line04Acc() As String
            Get
                If Me.IsLine04AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.Line04AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line04AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line04Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line04TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Tot' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line04TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line04Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line04IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Int' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line04IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line05Acc() As String
            Get
                If Me.IsLine05AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.Line05AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line05AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line05Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line05TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Tot' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line05TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line05Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line05IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Int' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line05IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line06Acc() As String
            Get
                If Me.IsLine06AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.Line06AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line06AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line06Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line06TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Tot' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line06TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line06Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line06IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Int' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line06IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line07Acc() As String
            Get
                If Me.IsLine07AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.Line07AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line07AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line07Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line07TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Tot' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line07TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line07Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line07IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Int' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line07IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line08Acc() As String
            Get
                If Me.IsLine08AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.Line08AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line08AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line08Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line08TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Tot' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line08TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line08Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line08IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Int' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line08IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line09Acc() As String
            Get
                If Me.IsLine09AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.Line09AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line09AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line09Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line09TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Tot' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line09TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line09Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line09IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Int' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line09IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line10Acc() As String
            Get
                If Me.IsLine10AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.Line10AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line10AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line10Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line10TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Tot' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line10TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line10Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line10IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Int' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line10IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ControlNo() As String
            Get
                If Me.IsControlNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.ControlNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.ControlNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.EFiledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EfiledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.EfiledDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.AmendedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line01Acc() As String
            Get
                If Me.IsLine01AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.Line01AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line01AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line01Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line01TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Tot' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line01TotColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
