Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF48030Row
        Inherits Global.System.Data.DataRow
        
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
        Public Property F48030_C5_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C5_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_Total' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L01' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L02' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L03' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L04' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L05' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L06' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L07' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L08' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L09' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C6_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L10' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C6_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L01' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L02' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L03' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L04' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L05' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L06' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L07' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L08' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L09' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C7_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L10' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C7_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SameAsPostal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.SameAsPostalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SameAsPostal' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.SameAsPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030.F48030_C3_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L06' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C3_L06Column) = value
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
        
    End Class
    
End Class
