Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF4806B1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep10' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep11' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDep12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDep12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep12' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDep12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxDepTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.TaxDepTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepTotal' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.TaxDepTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff01' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff02' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff03' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff04' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff05' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff06' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff07' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff08' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff09' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff10' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff11' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diff12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.Diff12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff12' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.Diff12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiffTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.DiffTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiffTotal' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.DiffTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountToPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.AmountToPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountToPaid' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.AmountToPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditForward() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.CreditForwardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditForward' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.CreditForwardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1Title() As String
            Get
                If Me.IsF4806B1TitleNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4806B1.F4806B1TitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1Date() As String
            Get
                If Me.IsF4806B1DateNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4806B1.F4806B1DateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1TypeOfIndustry() As String
            Get
                If Me.IsF4806B1TypeOfIndustryNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4806B1.F4806B1TypeOfIndustryColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1TypeOfIndustryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrigAmend() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.OrigAmendColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigAmend' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.OrigAmendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeOfAddress() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.ChangeOfAddressColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeOfAddress' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.ChangeOfAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4806B1.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4806B1.AmendedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.EFiledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EfiledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblF4806B1.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806B1.EfiledDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C2_L10() As Decimal
            Get
                If Me.IsF4806B1_C2_L10Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C2_L10Column),Decimal)
                End If
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C2_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C3_L10() As Decimal
            Get
                If Me.IsF4806B1_C3_L10Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C3_L10Column),Decimal)
                End If
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C3_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C4_L10() As Decimal
            Get
                If Me.IsF4806B1_C4_L10Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C4_L10Column),Decimal)
                End If
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C4_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C5_L10() As Decimal
            Get
                If Me.IsF4806B1_C5_L10Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.tabletblF4806B1.F4806B1_C5_L10Column),Decimal)
                End If
            End Get
            Set
                Me(Me.tabletblF4806B1.F4806B1_C5_L10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
