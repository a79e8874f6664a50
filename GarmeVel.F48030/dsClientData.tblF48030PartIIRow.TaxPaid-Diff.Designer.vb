Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF48030PartIIRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblF48030PartII As tblF48030PartIIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid07' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid08' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid09' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid10' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid11' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaid12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid12' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaid12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaidTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxPaidTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaidTotal' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxPaidTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith01' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith02' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith03' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith04' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith05' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith06' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith07' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith08' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith09' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith10' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith11' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWith12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith12' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWith12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxWithTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithTotal' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxWithTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep01' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep02' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep03' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep04' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep05' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep06' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep07' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep08' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep09' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep10' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep11' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDep12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep12' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDep12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDepTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.TaxDepTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepTotal' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.TaxDepTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.Diff01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff01' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.Diff02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff02' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.Diff03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff03' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartII.Diff04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff04' in table 'tblF48030PartII' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartII.Diff04Column) = value
            End Set
        End Property
        
    End Class
    
End Class
