Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF4807DcRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEfiledDateNull()
            Me(Me.tabletblF4807Dc.EfiledDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.AmendedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmendedDateNull()
            Me(Me.tabletblF4807Dc.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLine01AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line01AccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLine01AccNull()
            Me(Me.tabletblF4807Dc.Line01AccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLine01TotNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line01TotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLine01TotNull()
            Me(Me.tabletblF4807Dc.Line01TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLine01IntNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line01IntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLine01IntNull()
            Me(Me.tabletblF4807Dc.Line01IntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLine02IntNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line02IntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLine02IntNull()
            Me(Me.tabletblF4807Dc.Line02IntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLine02AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line02AccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLine02AccNull()
            Me(Me.tabletblF4807Dc.Line02AccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLine02TotNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line02TotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLine02TotNull()
            Me(Me.tabletblF4807Dc.Line02TotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4807DDupNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.F4807DDupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4807DDupNull()
            Me(Me.tabletblF4807Dc.F4807DDupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF4807D_NoCorrRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblF4807D_NoCorr As tblF4807D_NoCorrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4807D_NoCorr = CType(Me.Table,tblF4807D_NoCorrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.SocialSecurityNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.PayeeAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeAddress1' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.PayeeAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null = true Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.PayeeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.PayeeAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCity() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.PayeeCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeCity' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.PayeeCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeState() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.PayeeStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeState' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.PayeeStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeZip() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.PayeeZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeZip' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.PayeeZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.TypeOfBusinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4807DID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.F4807DIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807DID' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.F4807DIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.PayeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerNo() As String
            Get
                If Me.IsCustomerNoNull = true Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.CustomerNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.CustomerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line01Acc() As String
            Get
                If Me.IsLine01AccNull = true Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line01AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line01AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line01Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line01TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Tot' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line01TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line01Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line01IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Int' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line01IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line02Acc() As String
            Get
                If Me.IsLine02AccNull = true Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line02AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line02AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line02Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line02TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Tot' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line02TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line02Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line02IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Int' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line02IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line03Acc() As String
            Get
                If Me.IsLine03AccNull = true Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line03AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line03AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line03Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line03TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Tot' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line03TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line03Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line03IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Int' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line03IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line04Acc() As String
            Get
                If Me.IsLine04AccNull = true Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line04AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line04AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line04Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line04TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Tot' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line04TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line04Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line04IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Int' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line04IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line05Acc() As String
            Get
                If Me.IsLine05AccNull = true Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line05AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line05AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line05Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line05TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Tot' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line05TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line05Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line05IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Int' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line05IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line06Acc() As String
            Get
                If Me.IsLine06AccNull = true Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line06AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line06AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line06Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line06TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Tot' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line06TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line06Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line06IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Int' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line06IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line07Acc() As String
            Get
                If Me.IsLine07AccNull = true Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line07AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line07AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line07Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line07TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Tot' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line07TotColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
