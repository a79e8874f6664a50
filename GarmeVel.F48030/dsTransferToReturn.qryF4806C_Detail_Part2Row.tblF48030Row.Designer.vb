Option Strict Off
Option Explicit On

Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryF4806C_Detail_Part2Row
        Inherits Global.System.Data.DataRow
        
        Private tableqryF4806C_Detail_Part2 As qryF4806C_Detail_Part2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryF4806C_Detail_Part2 = CType(Me.Table,qryF4806C_Detail_Part2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Detail_Part2.TransMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransMonth' in table 'qryF4806C_Detail_Part2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Detail_Part2.TransMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountBilled() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Detail_Part2.AmountBilledColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountBilled' in table 'qryF4806C_Detail_Part2' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Detail_Part2.AmountBilledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryF4806C_Detail_Part2.AmountWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountWithheld' in table 'qryF4806C_Detail_Part2' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Detail_Part2.AmountWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTransMonthNull() As Boolean
            Return Me.IsNull(Me.tableqryF4806C_Detail_Part2.TransMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTransMonthNull()
            Me(Me.tableqryF4806C_Detail_Part2.TransMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmountBilledNull() As Boolean
            Return Me.IsNull(Me.tableqryF4806C_Detail_Part2.AmountBilledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmountBilledNull()
            Me(Me.tableqryF4806C_Detail_Part2.AmountBilledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmountWithheldNull() As Boolean
            Return Me.IsNull(Me.tableqryF4806C_Detail_Part2.AmountWithheldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmountWithheldNull()
            Me(Me.tableqryF4806C_Detail_Part2.AmountWithheldColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF48030Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblF48030 As tblF48030DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF48030 = CType(Me.Table,tblF48030DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030ID() As Integer
            Get
                Return CType(Me(Me.tabletblF48030.F48030IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblF48030.F48030IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.EntityIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L01' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L02' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L03' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L04' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L05' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L06' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L07' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L08' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L09' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L10' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C1_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_Total' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L01' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L02' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L03' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L04' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L05' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L06' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L07' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L08' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L09' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L10' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C2_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_Total' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid01' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid02' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid03' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid04' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid05' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid06' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid07' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid07Column) = value
            End Set
        End Property
        
    End Class
    
End Class
