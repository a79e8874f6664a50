Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPayrollSettingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxSocialSecurity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.MaxSocialSecurityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxSocialSecurity' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.MaxSocialSecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.MaxBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxBonus' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.MaxBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateDisability() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateDisabilityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateDisability' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateDisabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateStateUnemployment() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateStateUnemploymentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateStateUnemployment' in table 'tblPayrollSettings' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateStateUnemploymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateSpecialAssesment() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateSpecialAssesmentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateSpecialAssesment' in table 'tblPayrollSettings' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateSpecialAssesmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateSocialSecurity() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateSocialSecurityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateSocialSecurity' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateSocialSecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateBonus() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateBonusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateBonus' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateMedicare() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateMedicareColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateMedicare' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateMedicareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxSocSecTaxWith() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.MaxSocSecTaxWithColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxSocSecTaxWith' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.MaxSocSecTaxWithColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxCODA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.MaxCODAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxCODA' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.MaxCODAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxFederalUnemployment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.MaxFederalUnemploymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxFederalUnemployment' in table 'tblPayrollSettings' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.MaxFederalUnemploymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateFederalUnemployment() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateFederalUnemploymentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateFederalUnemployment' in table 'tblPayrollSettings' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateFederalUnemploymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateChauffer() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateChaufferColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateChauffer' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateChaufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateDisability_Employee() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateDisability_EmployeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateDisability_Employee' in table 'tblPayrollSettings' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateDisability_EmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateDisability_Employer() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateDisability_EmployerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateDisability_Employer' in table 'tblPayrollSettings' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateDisability_EmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateStateUnemployment_Employer() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateStateUnemployment_EmployerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateStateUnemployment_Employer' in table 'tblPayrollSettings'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateStateUnemployment_EmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateFederalUnemployment_Employer() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateFederalUnemployment_EmployerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateFederalUnemployment_Employer' in table 'tblPayrollSettings'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateFederalUnemployment_EmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateSpecialAssesment_Employer() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateSpecialAssesment_EmployerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateSpecialAssesment_Employer' in table 'tblPayrollSettings' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateSpecialAssesment_EmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateSocialSecurity_Employee() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateSocialSecurity_EmployeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateSocialSecurity_Employee' in table 'tblPayrollSettings' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateSocialSecurity_EmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateSocialSecurity_Employer() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateSocialSecurity_EmployerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateSocialSecurity_Employer' in table 'tblPayrollSettings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateSocialSecurity_EmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateBonus_Employer() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateBonus_EmployerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateBonus_Employer' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateBonus_EmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateMedicare_Employee() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateMedicare_EmployeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateMedicare_Employee' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateMedicare_EmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateMedicare_Employer() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateMedicare_EmployerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateMedicare_Employer' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateMedicare_EmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateChauffer_Employee() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateChauffer_EmployeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateChauffer_Employee' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateChauffer_EmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateChauffer_Employer() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayrollSettings.RateChauffer_EmployerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RateChauffer_Employer' in table 'tblPayrollSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayrollSettings.RateChauffer_EmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxDisabilityNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.MaxDisabilityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxDisabilityNull()
            Me(Me.tabletblPayrollSettings.MaxDisabilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxStateUnemploymentNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.MaxStateUnemploymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxStateUnemploymentNull()
            Me(Me.tabletblPayrollSettings.MaxStateUnemploymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxSocialSecurityNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.MaxSocialSecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxSocialSecurityNull()
            Me(Me.tabletblPayrollSettings.MaxSocialSecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxBonusNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.MaxBonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxBonusNull()
            Me(Me.tabletblPayrollSettings.MaxBonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRateDisabilityNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.RateDisabilityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRateDisabilityNull()
            Me(Me.tabletblPayrollSettings.RateDisabilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRateStateUnemploymentNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.RateStateUnemploymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRateStateUnemploymentNull()
            Me(Me.tabletblPayrollSettings.RateStateUnemploymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRateSpecialAssesmentNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.RateSpecialAssesmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRateSpecialAssesmentNull()
            Me(Me.tabletblPayrollSettings.RateSpecialAssesmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRateSocialSecurityNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.RateSocialSecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRateSocialSecurityNull()
            Me(Me.tabletblPayrollSettings.RateSocialSecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRateBonusNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.RateBonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRateBonusNull()
            Me(Me.tabletblPayrollSettings.RateBonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRateMedicareNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.RateMedicareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRateMedicareNull()
            Me(Me.tabletblPayrollSettings.RateMedicareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxSocSecTaxWithNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.MaxSocSecTaxWithColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxSocSecTaxWithNull()
            Me(Me.tabletblPayrollSettings.MaxSocSecTaxWithColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxCODANull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.MaxCODAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMaxCODANull()
            Me(Me.tabletblPayrollSettings.MaxCODAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMaxFederalUnemploymentNull() As Boolean
            Return Me.IsNull(Me.tabletblPayrollSettings.MaxFederalUnemploymentColumn)
        End Function
        
    End Class
    
End Class
