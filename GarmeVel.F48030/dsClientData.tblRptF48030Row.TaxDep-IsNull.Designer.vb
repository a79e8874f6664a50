Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRptF48030Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.TaxDep04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep04' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.TaxDep04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.TaxDep05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep05' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.TaxDep05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.TaxDep06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep06' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.TaxDep06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.TaxDep07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep07' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.TaxDep07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.TaxDep08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep08' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.TaxDep08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.TaxDep09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep09' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.TaxDep09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.TaxDep10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep10' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.TaxDep10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.TaxDep11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep11' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.TaxDep11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.TaxDep12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep12' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.TaxDep12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDepTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.TaxDepTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepTotal' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.TaxDepTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff01' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff02' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff03' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff04' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff05' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff06' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff07' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff08' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff09' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff10' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff11' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.Diff12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff12' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.Diff12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiffTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.DiffTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiffTotal' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.DiffTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountToPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.AmountToPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountToPaid' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.AmountToPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditForward() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.CreditForwardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditForward' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.CreditForwardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amended() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.AmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amended' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.AmendedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030TypeOfIndustry() As String
            Get
                If Me.IsF48030TypeOfIndustryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.F48030TypeOfIndustryColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030TypeOfIndustryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.EFiledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EfiledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.EfiledDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.AmendedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L11' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L11' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C3_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L11' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C3_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C4_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C4_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C4_L11' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C4_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C5_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L11' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C5_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C6_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L11' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C6_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C7_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L11' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C7_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.EntityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEntityIDNull()
            Me(Me.tabletblRptF48030.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF48030.CompanyNameColumn)
        End Function
        
    End Class
    
End Class
