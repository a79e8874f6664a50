Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF4806B1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C6_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C6_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C6_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C6_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C6_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C6_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C7_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C7_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C7_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C7_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C7_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C7_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C7_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C7_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C7_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C7_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C7_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C7_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C7_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C7_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C7_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C7_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C7_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C7_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C7_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C7_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C7_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C7_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C7_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C7_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C7_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C7_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C7_L09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C7_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid10' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid11' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaid12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid12' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaid12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaidTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxPaidTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaidTotal' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxPaidTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith10' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith11' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWith12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith12' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWith12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxWithTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithTotal' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxWithTotalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
