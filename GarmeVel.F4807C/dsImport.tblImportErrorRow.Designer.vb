Partial Public Class dsImport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblImportLogRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblImportLog.ImportTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportTypeNull()
            Me(Me.tabletblImportLog.ImportTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportCountNull() As Boolean
            Return Me.IsNull(Me.tabletblImportLog.ImportCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportCountNull()
            Me(Me.tabletblImportLog.ImportCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblImportLog.ImportDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportDateTimeNull()
            Me(Me.tabletblImportLog.ImportDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblImportErrorRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblImportError As tblImportErrorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblImportError = CType(Me.Table,tblImportErrorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfWithhldingsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.TypeOfWithhldingsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfWithhldingsFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.TypeOfWithhldingsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfBusinessFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.TypeOfBusinessFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusinessFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.TypeOfBusinessFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocialSecurityNoFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.SocialSecurityNoFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNoFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.SocialSecurityNoFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCodeFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeCodeFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeCodeFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeCodeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.NameFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.NameFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress1Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeAddress1FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeAddress1Flag' in table 'tblImportError' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeAddress1FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress2Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeAddress2FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeAddress2Flag' in table 'tblImportError' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeAddress2FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCityFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeCityFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeCityFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeCityFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeStateFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeStateFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeStateFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeStateFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeZipCodeFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeZipCodeFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeZipCodeFlag' in table 'tblImportError' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeZipCodeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankAccountNumberFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.BankAccountNumberFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccountNumberFlag' in table 'tblImportError' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.BankAccountNumberFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optFormDistFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.optFormDistFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFormDistFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.optFormDistFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optPlanFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.optPlanFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optPlanFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.optPlanFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid1Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid1FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid1Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid1FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid2Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid2FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid2Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid2FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid3Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid3FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid3Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid3FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid4Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid4FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid4Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid4FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid5Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid5FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid5Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid5FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid6Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid6FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid6Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid6FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid7Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid7FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid7Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid7FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid8Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid8FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid8Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid8FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid9Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid9FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid9Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid9FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid10Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid10FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid10Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid10FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid11Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid11FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid11Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid11FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid12Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid12FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid12Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid12FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid13Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid13FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid13Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid13FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid14Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid14FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid14Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid14FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid15AFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid15AFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15AFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid15AFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid15BFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid15BFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15BFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid15BFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid15CFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid15CFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15CFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid15CFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid15DFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid15DFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15DFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid15DFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid15EFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Paid15EFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15EFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Paid15EFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DistributionCodeFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.DistributionCodeFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DistributionCodeFlag' in table 'tblImportError' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.DistributionCodeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LineNumber() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.LineNumberColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineNumber' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.LineNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
