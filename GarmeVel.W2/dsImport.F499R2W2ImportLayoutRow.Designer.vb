Option Strict Off
Option Explicit On

Partial Public Class dsImport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class F499R2W2ImportLayoutRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleName' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.MiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastFather() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.LastFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFather' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.LastFatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastMother() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.LastMotherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMother' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.LastMotherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'F499R2W2ImportLayout' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.SocialSecurityNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.ZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatePenStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.DatePenStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePenStart' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.DatePenStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostPensionAnnuity() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.CostPensionAnnuityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuity' in table 'F499R2W2ImportLayout' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.CostPensionAnnuityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wages() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.WagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.WagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Allowances() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.AllowancesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowances' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.AllowancesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Commissions() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.CommissionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commissions' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.CommissionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tips() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.TipsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.TipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReimbursedExpenses() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.ReimbursedExpensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpenses' in table 'F499R2W2ImportLayout' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.ReimbursedExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxWithheld() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.TaxWithheldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheld' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.TaxWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetirementFund() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.RetirementFundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFund' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.RetirementFundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContCODAPlans() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.ContCODAPlansColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlans' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.ContCODAPlansColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalActNo324() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.SalActNo324Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNo324' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.SalActNo324Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecWages() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.SocSecWagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWages' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.SocSecWagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTaxWithheld() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.SocSecTaxWithheldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheld' in table 'F499R2W2ImportLayout' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.SocSecTaxWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedWagesTips() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.MedWagesTipsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTips' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.MedWagesTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedTaxWithheld() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.MedTaxWithheldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheld' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.MedTaxWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTips() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.SocSecTipsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTips' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.SocSecTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTips() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.UncSocSecTaxTipsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTips' in table 'F499R2W2ImportLayout' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.UncSocSecTaxTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTips() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.UncMedTaxTipsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTips' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.UncMedTaxTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GroupCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.GroupCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupCode' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.GroupCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HealthCoverage() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.HealthCoverageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverage' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.HealthCoverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contributions() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.ContributionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contributions' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.ContributionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaveDuplicate() As String
            Get
                Try 
                    Return CType(Me(Me.tableF499R2W2ImportLayout.SaveDuplicateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicate' in table 'F499R2W2ImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF499R2W2ImportLayout.SaveDuplicateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableF499R2W2ImportLayout.FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFirstNameNull()
            Me(Me.tableF499R2W2ImportLayout.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tableF499R2W2ImportLayout.MiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMiddleNameNull()
            Me(Me.tableF499R2W2ImportLayout.MiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastFatherNull() As Boolean
            Return Me.IsNull(Me.tableF499R2W2ImportLayout.LastFatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastFatherNull()
            Me(Me.tableF499R2W2ImportLayout.LastFatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastMotherNull() As Boolean
            Return Me.IsNull(Me.tableF499R2W2ImportLayout.LastMotherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastMotherNull()
            Me(Me.tableF499R2W2ImportLayout.LastMotherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tableF499R2W2ImportLayout.SocialSecurityNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSocialSecurityNoNull()
            Me(Me.tableF499R2W2ImportLayout.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableF499R2W2ImportLayout.Address1Column)
        End Function
        
    End Class
    
End Class
