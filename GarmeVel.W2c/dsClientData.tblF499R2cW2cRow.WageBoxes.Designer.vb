Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF499R2cW2cRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblF499R2cW2c As tblF499R2cW2cDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostPensionAnnuityCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.CostPensionAnnuityCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuityCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CostPensionAnnuityCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostPensionAnnuityDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.CostPensionAnnuityDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuityDiff' in table 'tblF499R2cW2c' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CostPensionAnnuityDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.WagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.WagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WagesFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.WagesFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagesFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.WagesFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WagesCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.WagesCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagesCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.WagesCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WagesDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.WagesDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagesDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.WagesDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Commissions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.CommissionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commissions' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CommissionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommissionsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.CommissionsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionsFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CommissionsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommissionsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.CommissionsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionsCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CommissionsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommissionsDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.CommissionsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionsDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CommissionsDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Allowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.AllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowances' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.AllowancesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowancesFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.AllowancesFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowancesFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.AllowancesFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowancesCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.AllowancesCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowancesCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.AllowancesCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowancesDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.AllowancesDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowancesDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.AllowancesDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TipsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipsDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TipsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TipsDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TotalWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWages' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TotalWagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalWagesCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TotalWagesCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWagesCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TotalWagesCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalWagesDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TotalWagesDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWagesDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TotalWagesDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReimbursedExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.ReimbursedExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpenses' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ReimbursedExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReimbursedExpensesFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.ReimbursedExpensesFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpensesFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ReimbursedExpensesFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReimbursedExpensesCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.ReimbursedExpensesCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpensesCorr' in table 'tblF499R2cW2c' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ReimbursedExpensesCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReimbursedExpensesDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.ReimbursedExpensesDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpensesDiff' in table 'tblF499R2cW2c' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ReimbursedExpensesDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheld' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TaxWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithheldFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TaxWithheldFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheldFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TaxWithheldFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithheldCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TaxWithheldCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheldCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TaxWithheldCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithheldDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.TaxWithheldDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheldDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.TaxWithheldDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetirementFund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.RetirementFundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFund' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.RetirementFundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetirementFundFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.RetirementFundFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFundFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.RetirementFundFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetirementFundCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.RetirementFundCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFundCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.RetirementFundCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetirementFundDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.RetirementFundDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFundDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.RetirementFundDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContCODAPlans() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.ContCODAPlansColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlans' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ContCODAPlansColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContCODAPlansFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c.ContCODAPlansFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlansFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ContCODAPlansFlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
