Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF499R2cW2c_rptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocSecTipsDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SocSecTipsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTipsDiff' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.SocSecTipsDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.UncSocSecTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTips' in table 'tblF499R2cW2c_rpt' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.UncSocSecTaxTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.UncSocSecTaxTipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTipsFlag' in table 'tblF499R2cW2c_rpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.UncSocSecTaxTipsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.UncSocSecTaxTipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTipsCorr' in table 'tblF499R2cW2c_rpt' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.UncSocSecTaxTipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncSocSecTaxTipsDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.UncSocSecTaxTipsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTipsDiff' in table 'tblF499R2cW2c_rpt' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.UncSocSecTaxTipsDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.UncMedTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTips' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.UncMedTaxTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTipsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.UncMedTaxTipsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTipsFlag' in table 'tblF499R2cW2c_rpt' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.UncMedTaxTipsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTipsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.UncMedTaxTipsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTipsCorr' in table 'tblF499R2cW2c_rpt' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.UncMedTaxTipsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UncMedTaxTipsDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.UncMedTaxTipsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTipsDiff' in table 'tblF499R2cW2c_rpt' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.UncMedTaxTipsDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReasonsChange() As String
            Get
                If Me.IsReasonsChangeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ReasonsChangeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ReasonsChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayYearCorr() As String
            Get
                If Me.IsPayYearCorrNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PayYearCorrColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PayYearCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OperationCloseDateCorr() As String
            Get
                If Me.IsOperationCloseDateCorrNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.OperationCloseDateCorrColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.OperationCloseDateCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.EFiledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFiledDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.EFiledDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiledDate' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.EFiledDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.EmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhoneNumber() As String
            Get
                If Me.IsPhoneNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PhoneNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PhoneNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecialistNumber() As String
            Get
                If Me.IsSpecialistNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SpecialistNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.SpecialistNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployerAccountNum() As String
            Get
                If Me.IsEmployerAccountNumNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.EmployerAccountNumColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.EmployerAccountNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChofferAccountNum() As String
            Get
                If Me.IsChofferAccountNumNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ChofferAccountNumColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ChofferAccountNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstName() As String
            Get
                If Me.IsFirstNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.FirstNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MiddleName() As String
            Get
                If Me.IsMiddleNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.MiddleNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.MiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastFather() As String
            Get
                If Me.IsLastFatherNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.LastFatherColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.LastFatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastMother() As String
            Get
                If Me.IsLastMotherNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.LastMotherColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.LastMotherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhysicalAddress1() As String
            Get
                If Me.IsPhysicalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PhysicalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PhysicalAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhysicalAddress2() As String
            Get
                If Me.IsPhysicalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PhysicalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PhysicalAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhysicalCity() As String
            Get
                If Me.IsPhysicalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PhysicalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PhysicalCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhysicalState() As String
            Get
                If Me.IsPhysicalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PhysicalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PhysicalStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhysicalZipCode() As String
            Get
                If Me.IsPhysicalZipCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PhysicalZipCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PhysicalZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SignatureDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SignatureDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SignatureDate' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.SignatureDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SignatureTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SignatureTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SignatureTitle' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.SignatureTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HealthCoverage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.HealthCoverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverage' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.HealthCoverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HealthCoverageFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.HealthCoverageFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverageFlag' in table 'tblF499R2cW2c_rpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.HealthCoverageFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HealthCoverageCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.HealthCoverageCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverageCorr' in table 'tblF499R2cW2c_rpt' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.HealthCoverageCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HealthCoverageDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.HealthCoverageDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverageDiff' in table 'tblF499R2cW2c_rpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.HealthCoverageDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contributions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ContributionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contributions' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ContributionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContributionsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ContributionsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContributionsFlag' in table 'tblF499R2cW2c_rpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ContributionsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContributionsCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ContributionsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContributionsCorr' in table 'tblF499R2cW2c_rpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ContributionsCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContributionsDiff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ContributionsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContributionsDiff' in table 'tblF499R2cW2c_rpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ContributionsDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaveDuplicate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SaveDuplicateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicate' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.SaveDuplicateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaveDuplicateFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SaveDuplicateFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicateFlag' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.SaveDuplicateFlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
