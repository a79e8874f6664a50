Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF48030Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid08' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid09' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid10' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaid12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaid12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaid12' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaid12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxPaidTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxPaidTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPaidTotal' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxPaidTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith01' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith02' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith03' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith04' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith05' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith06' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith07' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith08' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith09' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith10' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWith12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWith12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWith12' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWith12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxWithTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithTotal' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxWithTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L01' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L02' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L03' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L04' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L05' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L06' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L07' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L08' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L09' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L10' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxDep01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep01' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxDep02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep02' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxDep03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep03' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxDep04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep04' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxDep05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep05' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxDep06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep06' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxDep07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep07' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxDep08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep08' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.TaxDep09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep09' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep09Column) = value
            End Set
        End Property
        
    End Class
    
End Class
