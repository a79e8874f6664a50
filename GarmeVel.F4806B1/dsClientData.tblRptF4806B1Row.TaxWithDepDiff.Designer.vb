Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRptF4806B1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxWith04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith04' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxWith04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxWith05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith05' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxWith05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxWith06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith06' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxWith06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxWith07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith07' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxWith07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxWith08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith08' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxWith08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxWith09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith09' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxWith09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxWith10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith10' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxWith10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxWith11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith11' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxWith11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxWith12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith12' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxWith12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxWithTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithTotal' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxWithTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep01' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep02' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep03' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep04' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep05' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep06' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep07' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep08' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep09' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep10' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep11' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDep12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep12' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDep12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDepTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.TaxDepTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepTotal' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.TaxDepTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff01' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff02' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff03' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff04' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff05' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff06' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff07' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff08' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff09' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff10' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff11' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.Diff12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff12' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.Diff12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiffTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.DiffTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiffTotal' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.DiffTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountToPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.AmountToPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountToPaid' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.AmountToPaidColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
