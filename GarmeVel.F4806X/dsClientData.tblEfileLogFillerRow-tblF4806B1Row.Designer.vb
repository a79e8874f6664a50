Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEfileLogFillerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalCountNull() As Boolean
            Return Me.IsNull(Me.tabletblEfileLogFiller.TotalCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalCountNull()
            Me(Me.tabletblEfileLogFiller.TotalCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalBilledNull() As Boolean
            Return Me.IsNull(Me.tabletblEfileLogFiller.TotalBilledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalBilledNull()
            Me(Me.tabletblEfileLogFiller.TotalBilledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalWithheldNull() As Boolean
            Return Me.IsNull(Me.tabletblEfileLogFiller.TotalWithheldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalWithheldNull()
            Me(Me.tabletblEfileLogFiller.TotalWithheldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806XTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblEfileLogFiller.F4806XTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806XTypeNull()
            Me(Me.tabletblEfileLogFiller.F4806XTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEfiledDateNull() As Boolean
            Return Me.IsNull(Me.tabletblEfileLogFiller.EfiledDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEfiledDateNull()
            Me(Me.tabletblEfileLogFiller.EfiledDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblEfileLogFiller.EntityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEntityIDNull()
            Me(Me.tabletblEfileLogFiller.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF4806B1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblF4806B1 As tblF4806B1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806B1 = CType(Me.Table,tblF4806B1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1ID() As Integer
            Get
                Return CType(Me(Me.tabletblF4806B1.F4806B1IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C1_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C1_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C2_L09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C3_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C3_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C3_L01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C3_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C3_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C3_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C3_L02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C3_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C3_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C3_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C3_L03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C3_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C3_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C3_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C3_L04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C3_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C3_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C3_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C3_L05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C3_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C3_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C3_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C3_L06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C3_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C3_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C3_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C3_L07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C3_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C3_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C3_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C3_L08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C3_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C3_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C3_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C3_L09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C3_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C4_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C4_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C4_L01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C4_L01Column) = value
            End Set
        End Property
        
    End Class
    
End Class
