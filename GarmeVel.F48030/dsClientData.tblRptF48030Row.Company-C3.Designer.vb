Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRptF48030Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblRptF48030 As tblRptF48030DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.CreatedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedDateTime' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.CreatedDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactEmail() As String
            Get
                If Me.IsContactEmailNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.ContactEmailColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.ContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPIN() As String
            Get
                If Me.IsCompanyPINNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyPINColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyPINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyMuninID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.CompanyMuninIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyMuninID' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyMuninIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyIndustrialCode() As String
            Get
                If Me.IsCompanyIndustrialCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF48030.CompanyIndustrialCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF48030.CompanyIndustrialCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030ID' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeOfAddress() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.ChangeOfAddressColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeOfAddress' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.ChangeOfAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SameAsPostal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.SameAsPostalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SameAsPostal' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.SameAsPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L01' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L02' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L03' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L04' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L05' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L06' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L07' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L08' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_Total' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L09' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C1_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L10' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C1_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L01' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L02' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L03' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L04' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L06' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L05' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L07' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L08' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L09' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L10' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C2_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_Total' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C2_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C3_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L01' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C3_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C3_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L02' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C3_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C3_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L03' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C3_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C3_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L04' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C3_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C3_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L05' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C3_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C3_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L06' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C3_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF48030.F48030_C3_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L07' in table 'tblRptF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF48030.F48030_C3_L07Column) = value
            End Set
        End Property
        
    End Class
    
End Class
