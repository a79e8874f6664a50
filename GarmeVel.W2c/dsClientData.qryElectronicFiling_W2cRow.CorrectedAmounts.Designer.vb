Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryElectronicFiling_W2cRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryElectronicFiling_W2c As qryElectronicFiling_W2cDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommissionsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.CommissionsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionsCorr' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.CommissionsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowancesCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.AllowancesCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowancesCorr' in table 'qryElectronicFiling_W2c' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.AllowancesCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.TipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsCorr' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.TipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithheldCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.TaxWithheldCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheldCorr' in table 'qryElectronicFiling_W2c' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.TaxWithheldCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReimbursedExpensesCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.ReimbursedExpensesCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpensesCorr' in table 'qryElectronicFiling_W2c' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.ReimbursedExpensesCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetirementFundCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.RetirementFundCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFundCorr' in table 'qryElectronicFiling_W2c' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.RetirementFundCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContCODAPlansCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.ContCODAPlansCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlansCorr' in table 'qryElectronicFiling_W2c' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.ContCODAPlansCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalActNo324Corr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SalActNo324CorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNo324Corr' in table 'qryElectronicFiling_W2c' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SalActNo324CorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostPensionAnnuityCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.CostPensionAnnuityCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuityCorr' in table 'qryElectronicFiling_W2c' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.CostPensionAnnuityCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecWagesCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SocSecWagesCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWagesCorr' in table 'qryElectronicFiling_W2c' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SocSecWagesCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTaxWithheldCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SocSecTaxWithheldCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheldCorr' in table 'qryElectronicFiling_W2c' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SocSecTaxWithheldCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedWagesTipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.MedWagesTipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTipsCorr' in table 'qryElectronicFiling_W2c' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.MedWagesTipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedTaxWithheldCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.MedTaxWithheldCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheldCorr' in table 'qryElectronicFiling_W2c' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.MedTaxWithheldCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SocSecTipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTipsCorr' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SocSecTipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.UncSocSecTaxTipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTipsCorr' in table 'qryElectronicFiling_W2c' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.UncSocSecTaxTipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.UncMedTaxTipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTipsCorr' in table 'qryElectronicFiling_W2c' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.UncMedTaxTipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F499R2W2HIREFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.F499R2W2HIREFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2HIREFlag' in table 'qryElectronicFiling_W2c' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.F499R2W2HIREFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F499R2W2HIRE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.F499R2W2HIREColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2HIRE' in table 'qryElectronicFiling_W2c' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.F499R2W2HIREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F499R2W2HIRECorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.F499R2W2HIRECorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2HIRECorr' in table 'qryElectronicFiling_W2c' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.F499R2W2HIRECorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B2010() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.B2010Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B2010' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.B2010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumberOfRecordsNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.NumberOfRecordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumberOfRecordsNull()
            Me(Me.tableqryElectronicFiling_W2c.NumberOfRecordsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWagesFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.WagesFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWagesFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.WagesFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCommissionsFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.CommissionsFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCommissionsFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.CommissionsFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAllowancesFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.AllowancesFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAllowancesFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.AllowancesFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipsFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.TipsFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipsFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.TipsFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaxWithheldFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.TaxWithheldFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaxWithheldFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.TaxWithheldFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReimbursedExpensesFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.ReimbursedExpensesFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReimbursedExpensesFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.ReimbursedExpensesFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRetirementFundFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.RetirementFundFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRetirementFundFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.RetirementFundFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsContCODAPlansFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.ContCODAPlansFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetContCODAPlansFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.ContCODAPlansFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSalActNo324FlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.SalActNo324FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSalActNo324FlagNull()
            Me(Me.tableqryElectronicFiling_W2c.SalActNo324FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCostPensionAnnuityFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.CostPensionAnnuityFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCostPensionAnnuityFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.CostPensionAnnuityFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSocSecWagesFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.SocSecWagesFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSocSecWagesFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.SocSecWagesFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSocSecTaxWithheldFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.SocSecTaxWithheldFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSocSecTaxWithheldFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.SocSecTaxWithheldFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedWagesTipsFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.MedWagesTipsFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedWagesTipsFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.MedWagesTipsFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedTaxWithheldFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.MedTaxWithheldFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedTaxWithheldFlagNull()
            Me(Me.tableqryElectronicFiling_W2c.MedTaxWithheldFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSocSecTipsFlagNull() As Boolean
            Return Me.IsNull(Me.tableqryElectronicFiling_W2c.SocSecTipsFlagColumn)
        End Function
        
    End Class
    
End Class
