Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryF4806A_TransferRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryF4806A_Transfer As qryF4806A_TransferDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806A_Transfer.F4806With08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With08Null()
            Me(Me.tableqryF4806A_Transfer.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806A_Transfer.F4806With09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With09Null()
            Me(Me.tableqryF4806A_Transfer.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806A_Transfer.F4806With10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With10Null()
            Me(Me.tableqryF4806A_Transfer.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qryF4806B_TransferRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryF4806B_Transfer As qryF4806B_TransferDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryF4806B_Transfer = CType(Me.Table,qryF4806B_TransferDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.PayeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcctID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.AcctIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcctID' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.AcctIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumOfAmountBilled() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.SumOfAmountBilledColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfAmountBilled' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.SumOfAmountBilledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumOfAmountWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.SumOfAmountWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfAmountWithheld' in table 'qryF4806B_Transfer' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.SumOfAmountWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806Paid01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid01' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806Paid01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806Paid02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid02' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806Paid02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806Paid03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid03' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806Paid03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806Paid04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid04' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806Paid04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806Paid05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid05' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806Paid05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806Paid06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid06' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806Paid06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806Paid07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid07' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806Paid07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806Paid08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid08' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806Paid08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806Paid09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid09' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806Paid09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid10' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806Paid10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806With01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With01' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806With01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806With02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With02' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806With02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806With03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With03' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806With03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806With04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With04' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806With04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806With05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With05' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806With05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806With06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With06' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806With06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806With07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With07' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806With07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806With08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With08' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806With08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806With09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With09' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806With09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806B_Transfer.F4806With10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With10' in table 'qryF4806B_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806B_Transfer.F4806With10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.PayeeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayeeIDNull()
            Me(Me.tableqryF4806B_Transfer.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.EntityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEntityIDNull()
            Me(Me.tableqryF4806B_Transfer.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcctIDNull() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.AcctIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcctIDNull()
            Me(Me.tableqryF4806B_Transfer.AcctIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSumOfAmountBilledNull() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.SumOfAmountBilledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSumOfAmountBilledNull()
            Me(Me.tableqryF4806B_Transfer.SumOfAmountBilledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSumOfAmountWithheldNull() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.SumOfAmountWithheldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSumOfAmountWithheldNull()
            Me(Me.tableqryF4806B_Transfer.SumOfAmountWithheldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid01Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806Paid01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid01Null()
            Me(Me.tableqryF4806B_Transfer.F4806Paid01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid02Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806Paid02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid02Null()
            Me(Me.tableqryF4806B_Transfer.F4806Paid02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid03Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806Paid03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid03Null()
            Me(Me.tableqryF4806B_Transfer.F4806Paid03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid04Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806Paid04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid04Null()
            Me(Me.tableqryF4806B_Transfer.F4806Paid04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid05Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806Paid05Column)
        End Function
        
    End Class
    
End Class
