Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryElectronicFiling_W2cRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumberOfRecords() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.NumberOfRecordsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfRecords' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.NumberOfRecordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WagesFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.WagesFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagesFlag' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.WagesFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommissionsFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.CommissionsFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionsFlag' in table 'qryElectronicFiling_W2c' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.CommissionsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowancesFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.AllowancesFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowancesFlag' in table 'qryElectronicFiling_W2c' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.AllowancesFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipsFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.TipsFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsFlag' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.TipsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithheldFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.TaxWithheldFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheldFlag' in table 'qryElectronicFiling_W2c' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.TaxWithheldFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReimbursedExpensesFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.ReimbursedExpensesFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpensesFlag' in table 'qryElectronicFiling_W2c'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.ReimbursedExpensesFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetirementFundFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.RetirementFundFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFundFlag' in table 'qryElectronicFiling_W2c' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.RetirementFundFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContCODAPlansFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.ContCODAPlansFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlansFlag' in table 'qryElectronicFiling_W2c' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.ContCODAPlansFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalActNo324Flag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SalActNo324FlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNo324Flag' in table 'qryElectronicFiling_W2c' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SalActNo324FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostPensionAnnuityFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.CostPensionAnnuityFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuityFlag' in table 'qryElectronicFiling_W2c' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.CostPensionAnnuityFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecWagesFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SocSecWagesFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWagesFlag' in table 'qryElectronicFiling_W2c' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SocSecWagesFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTaxWithheldFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SocSecTaxWithheldFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheldFlag' in table 'qryElectronicFiling_W2c' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SocSecTaxWithheldFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedWagesTipsFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.MedWagesTipsFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTipsFlag' in table 'qryElectronicFiling_W2c' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.MedWagesTipsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedTaxWithheldFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.MedTaxWithheldFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheldFlag' in table 'qryElectronicFiling_W2c' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.MedTaxWithheldFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTipsFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SocSecTipsFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTipsFlag' in table 'qryElectronicFiling_W2c' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SocSecTipsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncFlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.UncFlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncFlag' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.UncFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.WagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.WagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Commissions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.CommissionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commissions' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.CommissionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Allowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.AllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowances' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.AllowancesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.TipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.TaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheld' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.TaxWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReimbursedExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.ReimbursedExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpenses' in table 'qryElectronicFiling_W2c' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.ReimbursedExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetirementFund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.RetirementFundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFund' in table 'qryElectronicFiling_W2c' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.RetirementFundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContCODAPlans() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.ContCODAPlansColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlans' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.ContCODAPlansColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalActNo324() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SalActNo324Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNo324' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SalActNo324Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostPensionAnnuity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.CostPensionAnnuityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuity' in table 'qryElectronicFiling_W2c' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.CostPensionAnnuityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SocSecWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWages' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SocSecWagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SocSecTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheld' in table 'qryElectronicFiling_W2c' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SocSecTaxWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedWagesTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.MedWagesTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTips' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.MedWagesTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.MedTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheld' in table 'qryElectronicFiling_W2c' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.MedTaxWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.SocSecTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTips' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.SocSecTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.UncSocSecTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTips' in table 'qryElectronicFiling_W2c' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.UncSocSecTaxTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.UncMedTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTips' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.UncMedTaxTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WagesCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryElectronicFiling_W2c.WagesCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagesCorr' in table 'qryElectronicFiling_W2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryElectronicFiling_W2c.WagesCorrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
