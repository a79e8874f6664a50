Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF48030PartIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C6_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L07' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C6_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C6_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L08' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C6_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C6_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L09' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C6_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C6_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L10' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C6_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L01' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L02' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L03' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L04' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L05' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L06' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L08' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L07' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L09' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L10' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmendedDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.AmendedDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmendedDate' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.AmendedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.EntityID1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID1' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.EntityID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L11' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L11' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C3_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L11' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C3_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C4_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C4_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C4_L11' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C4_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C5_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C5_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L11' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C5_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C6_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C6_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C6_L11' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C6_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C7_L11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C7_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C7_L11' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C7_L11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.EntityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEntityIDNull()
            Me(Me.tabletblF48030PartI.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSameAsPostalNull() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.SameAsPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSameAsPostalNull()
            Me(Me.tabletblF48030PartI.SameAsPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_L01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_L01Null()
            Me(Me.tabletblF48030PartI.F48030_C1_L01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_L02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_L02Null()
            Me(Me.tabletblF48030PartI.F48030_C1_L02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_L03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_L03Null()
            Me(Me.tabletblF48030PartI.F48030_C1_L03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_L04Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_L04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_L04Null()
            Me(Me.tabletblF48030PartI.F48030_C1_L04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_L05Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_L05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_L05Null()
            Me(Me.tabletblF48030PartI.F48030_C1_L05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_L06Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_L06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_L06Null()
            Me(Me.tabletblF48030PartI.F48030_C1_L06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_L07Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_L07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_L07Null()
            Me(Me.tabletblF48030PartI.F48030_C1_L07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_L08Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_L08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_L08Null()
            Me(Me.tabletblF48030PartI.F48030_C1_L08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_L09Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_L09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_L09Null()
            Me(Me.tabletblF48030PartI.F48030_C1_L09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_L10Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_L10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_L10Null()
            Me(Me.tabletblF48030PartI.F48030_C1_L10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C1_TotalNull() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C1_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C1_TotalNull()
            Me(Me.tabletblF48030PartI.F48030_C1_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C2_L01Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C2_L01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C2_L01Null()
            Me(Me.tabletblF48030PartI.F48030_C2_L01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C2_L03Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C2_L03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF48030_C2_L03Null()
            Me(Me.tabletblF48030PartI.F48030_C2_L03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF48030_C2_L02Null() As Boolean
            Return Me.IsNull(Me.tabletblF48030PartI.F48030_C2_L02Column)
        End Function
        
    End Class
    
End Class
