Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF499R2cW2cRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContCODAPlansCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.ContCODAPlansCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlansCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ContCODAPlansCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContCODAPlansDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.ContCODAPlansDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlansDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ContCODAPlansDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalActNo324() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SalActNo324Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNo324' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SalActNo324Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalActNo324Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SalActNo324FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNo324Flag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SalActNo324FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalActNo324Corr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SalActNo324CorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNo324Corr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SalActNo324CorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalActNo324Diff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SalActNo324DiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNo324Diff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SalActNo324DiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWages' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecWagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecWagesFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecWagesFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWagesFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecWagesFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecWagesCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecWagesCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWagesCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecWagesCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecWagesDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecWagesDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWagesDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecWagesDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheld' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecTaxWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTaxWithheldFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecTaxWithheldFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheldFlag' in table 'tblF499R2cW2c' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecTaxWithheldFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTaxWithheldCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecTaxWithheldCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheldCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecTaxWithheldCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTaxWithheldDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecTaxWithheldDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheldDiff' in table 'tblF499R2cW2c' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecTaxWithheldDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedWagesTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.MedWagesTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTips' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.MedWagesTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedWagesTipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.MedWagesTipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTipsFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.MedWagesTipsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedWagesTipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.MedWagesTipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTipsCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.MedWagesTipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedWagesTipsDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.MedWagesTipsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTipsDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.MedWagesTipsDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.MedTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheld' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.MedTaxWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedTaxWithheldFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.MedTaxWithheldFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheldFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.MedTaxWithheldFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedTaxWithheldCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.MedTaxWithheldCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheldCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.MedTaxWithheldCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedTaxWithheldDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.MedTaxWithheldDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheldDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.MedTaxWithheldDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTips' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecTipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTipsFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecTipsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecTipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTipsCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecTipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTipsDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecTipsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTipsDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecTipsDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.UncSocSecTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTips' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.UncSocSecTaxTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.UncSocSecTaxTipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTipsFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.UncSocSecTaxTipsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.UncSocSecTaxTipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTipsCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.UncSocSecTaxTipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTipsDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.UncSocSecTaxTipsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTipsDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.UncSocSecTaxTipsDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.UncMedTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTips' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.UncMedTaxTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.UncMedTaxTipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTipsFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.UncMedTaxTipsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.UncMedTaxTipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTipsCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.UncMedTaxTipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTipsDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.UncMedTaxTipsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTipsDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.UncMedTaxTipsDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReasonsChange() As String
            Get
                If Me.IsReasonsChangeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c.ReasonsChangeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ReasonsChangeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
