Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryF4806B_TransferRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid05Null()
            Me(Me.tableqryF4806B_Transfer.F4806Paid05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid06Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806Paid06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid06Null()
            Me(Me.tableqryF4806B_Transfer.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806Paid07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid07Null()
            Me(Me.tableqryF4806B_Transfer.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806Paid08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid08Null()
            Me(Me.tableqryF4806B_Transfer.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806Paid09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid09Null()
            Me(Me.tableqryF4806B_Transfer.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806Paid10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid10Null()
            Me(Me.tableqryF4806B_Transfer.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806With01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With01Null()
            Me(Me.tableqryF4806B_Transfer.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806With02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With02Null()
            Me(Me.tableqryF4806B_Transfer.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806With03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With03Null()
            Me(Me.tableqryF4806B_Transfer.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806With04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With04Null()
            Me(Me.tableqryF4806B_Transfer.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806With05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With05Null()
            Me(Me.tableqryF4806B_Transfer.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806With06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With06Null()
            Me(Me.tableqryF4806B_Transfer.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806With07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With07Null()
            Me(Me.tableqryF4806B_Transfer.F4806With07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806With08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With08Null()
            Me(Me.tableqryF4806B_Transfer.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806With09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With09Null()
            Me(Me.tableqryF4806B_Transfer.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tableqryF4806B_Transfer.F4806With10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With10Null()
            Me(Me.tableqryF4806B_Transfer.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qryF4806C_TransferRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryF4806C_Transfer As qryF4806C_TransferDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryF4806C_Transfer = CType(Me.Table,qryF4806C_TransferDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.PayeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcctID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.AcctIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcctID' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.AcctIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumOfAmountBilled() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.SumOfAmountBilledColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfAmountBilled' in table 'qryF4806C_Transfer' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.SumOfAmountBilledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumOfAmountWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.SumOfAmountWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfAmountWithheld' in table 'qryF4806C_Transfer' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.SumOfAmountWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806Paid01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid01' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806Paid01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806Paid02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid02' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806Paid02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806Paid03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid03' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806Paid03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806Paid04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid04' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806Paid04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806Paid05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid05' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806Paid05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806Paid06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid06' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806Paid06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806Paid07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid07' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806Paid07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806Paid08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid08' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806Paid08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806Paid09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid09' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806Paid09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid10' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806Paid10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806With01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With01' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806With01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806With02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With02' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806With02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806With03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With03' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806With03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806With04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With04' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806With04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806With05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With05' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806With05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806With06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With06' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806With06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Transfer.F4806With07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With07' in table 'qryF4806C_Transfer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Transfer.F4806With07Column) = value
            End Set
        End Property
        
    End Class
    
End Class
