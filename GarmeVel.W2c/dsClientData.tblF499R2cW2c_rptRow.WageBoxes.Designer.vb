Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet

    Partial Public Class tblF499R2cW2c_rptRow
        Inherits Global.System.Data.DataRow

        Private tabletblF499R2cW2c_rpt As tblF499R2cW2c_rptDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property StateCorr() As String
            Get
                If Me.IsStateCorrNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.StateCorrColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblF499R2cW2c_rpt.StateCorrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ZipCodeCorr() As String
            Get
                If Me.IsZipCodeCorrNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ZipCodeCorrColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblF499R2cW2c_rpt.ZipCodeCorrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SocSecIncorrFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SocSecIncorrFlagColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecIncorrFlag' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblF499R2cW2c_rpt.SocSecIncorrFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SocialSecurityNoColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblF499R2cW2c_rpt.SocialSecurityNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NameIncorrFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.NameIncorrFlagColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameIncorrFlag' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblF499R2cW2c_rpt.NameIncorrFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CompleteName() As String
            Get
                If Me.IsCompleteNameNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CompleteNameColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblF499R2cW2c_rpt.CompleteNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DatePenStart() As String
            Get
                If Me.IsDatePenStartNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.DatePenStartColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblF499R2cW2c_rpt.DatePenStartColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ControlNumber() As String
            Get
                If Me.IsControlNumberNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ControlNumberColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblF499R2cW2c_rpt.ControlNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ControlNumberCorr() As String
            Get
                If Me.IsControlNumberCorrNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ControlNumberCorrColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblF499R2cW2c_rpt.ControlNumberCorrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CostPensionAnnuity() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CostPensionAnnuityColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuity' in table 'tblF499R2cW2c_rpt' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.CostPensionAnnuityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CostPensionAnnuityFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CostPensionAnnuityFlagColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuityFlag' in table 'tblF499R2cW2c_rpt' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblF499R2cW2c_rpt.CostPensionAnnuityFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CostPensionAnnuityCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CostPensionAnnuityCorrColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuityCorr' in table 'tblF499R2cW2c_rpt' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.CostPensionAnnuityCorrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CostPensionAnnuityDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CostPensionAnnuityDiffColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuityDiff' in table 'tblF499R2cW2c_rpt' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.CostPensionAnnuityDiffColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Wages() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.WagesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.WagesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property WagesFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.WagesFlagColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagesFlag' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblF499R2cW2c_rpt.WagesFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property WagesCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.WagesCorrColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagesCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.WagesCorrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property WagesDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.WagesDiffColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagesDiff' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.WagesDiffColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Commissions() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CommissionsColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commissions' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.CommissionsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CommissionsFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CommissionsFlagColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionsFlag' in table 'tblF499R2cW2c_rpt' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblF499R2cW2c_rpt.CommissionsFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CommissionsCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CommissionsCorrColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionsCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.CommissionsCorrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CommissionsDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CommissionsDiffColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommissionsDiff' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.CommissionsDiffColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Allowances() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.AllowancesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowances' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.AllowancesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AllowancesFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.AllowancesFlagColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowancesFlag' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblF499R2cW2c_rpt.AllowancesFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AllowancesCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.AllowancesCorrColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowancesCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.AllowancesCorrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AllowancesDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.AllowancesDiffColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowancesDiff' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.AllowancesDiffColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Tips() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TipsColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.TipsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TipsFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TipsFlagColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsFlag' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblF499R2cW2c_rpt.TipsFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TipsCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TipsCorrColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.TipsCorrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TipsDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TipsDiffColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipsDiff' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.TipsDiffColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TotalWages() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TotalWagesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWages' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.TotalWagesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TotalWagesCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TotalWagesCorrColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWagesCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.TotalWagesCorrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TotalWagesDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TotalWagesDiffColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWagesDiff' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.TotalWagesDiffColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReimbursedExpenses() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ReimbursedExpensesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpenses' in table 'tblF499R2cW2c_rpt' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.ReimbursedExpensesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReimbursedExpensesFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ReimbursedExpensesFlagColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpensesFlag' in table 'tblF499R2cW2c_rpt' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblF499R2cW2c_rpt.ReimbursedExpensesFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReimbursedExpensesCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ReimbursedExpensesCorrColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpensesCorr' in table 'tblF499R2cW2c_rpt' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.ReimbursedExpensesCorrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReimbursedExpensesDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ReimbursedExpensesDiffColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpensesDiff' in table 'tblF499R2cW2c_rpt' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.ReimbursedExpensesDiffColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TaxWithheld() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TaxWithheldColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheld' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblF499R2cW2c_rpt.TaxWithheldColumn) = value
            End Set
        End Property

    End Class

End Class
