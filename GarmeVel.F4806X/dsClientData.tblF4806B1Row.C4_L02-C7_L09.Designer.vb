Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF4806B1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C4_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C4_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C4_L02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C4_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C4_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C4_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C4_L03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C4_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C4_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C4_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C4_L04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C4_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C4_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C4_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C4_L05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C4_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C4_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C4_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C4_L06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C4_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C4_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C4_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C4_L07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C4_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C4_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C4_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C4_L08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C4_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C4_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C4_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C4_L09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C4_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C5_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C5_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_L01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C5_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C5_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C5_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_L02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C5_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C5_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C5_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_L03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C5_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C5_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C5_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_L04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C5_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C5_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C5_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_L05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C5_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C5_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C5_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_L06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C5_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C5_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C5_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_L07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C5_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C5_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C5_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_L08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C5_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C5_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C5_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C5_L09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C5_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C6_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C6_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C6_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C6_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C6_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C6_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C6_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C6_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C6_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C6_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C6_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C6_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C6_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C6_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C6_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C6_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C6_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C6_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C6_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C6_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C6_L07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C6_L07Column) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
