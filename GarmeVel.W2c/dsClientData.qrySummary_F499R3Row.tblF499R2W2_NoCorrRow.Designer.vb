Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySummary_F499R3Row
        Inherits Global.System.Data.DataRow
        
        Private tableqrySummary_F499R3 As qrySummary_F499R3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalW2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalW2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalW2' in table 'qrySummary_F499R3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalW2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWages' in table 'qrySummary_F499R3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalWagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalCommissions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalCommissionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCommissions' in table 'qrySummary_F499R3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalCommissionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalAllowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalAllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAllowances' in table 'qrySummary_F499R3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalAllowancesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTips' in table 'qrySummary_F499R3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalTipsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalReimbursedExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalReimbursedExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReimbursedExpenses' in table 'qrySummary_F499R3' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalReimbursedExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTaxWithheld' in table 'qrySummary_F499R3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalTaxWithheldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalRetirementFund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalRetirementFundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalRetirementFund' in table 'qrySummary_F499R3' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalRetirementFundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalContCODAPlans() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalContCODAPlansColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalContCODAPlans' in table 'qrySummary_F499R3' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalContCODAPlansColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalSalActNo324() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalSalActNo324Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSalActNo324' in table 'qrySummary_F499R3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalSalActNo324Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalCostPensionAnnuity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalCostPensionAnnuityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCostPensionAnnuity' in table 'qrySummary_F499R3' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalCostPensionAnnuityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalSaveDuplicate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.TotalSaveDuplicateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSaveDuplicate' in table 'qrySummary_F499R3' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.TotalSaveDuplicateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property B113() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqrySummary_F499R3.B113Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B113' in table 'qrySummary_F499R3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySummary_F499R3.B113Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalW2Null() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalW2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalW2Null()
            Me(Me.tableqrySummary_F499R3.TotalW2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalWagesNull() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalWagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalWagesNull()
            Me(Me.tableqrySummary_F499R3.TotalWagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalCommissionsNull() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalCommissionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalCommissionsNull()
            Me(Me.tableqrySummary_F499R3.TotalCommissionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalAllowancesNull() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalAllowancesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalAllowancesNull()
            Me(Me.tableqrySummary_F499R3.TotalAllowancesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalTipsNull() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalTipsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalTipsNull()
            Me(Me.tableqrySummary_F499R3.TotalTipsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalReimbursedExpensesNull() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalReimbursedExpensesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalReimbursedExpensesNull()
            Me(Me.tableqrySummary_F499R3.TotalReimbursedExpensesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalTaxWithheldNull() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalTaxWithheldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalTaxWithheldNull()
            Me(Me.tableqrySummary_F499R3.TotalTaxWithheldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalRetirementFundNull() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalRetirementFundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalRetirementFundNull()
            Me(Me.tableqrySummary_F499R3.TotalRetirementFundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalContCODAPlansNull() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalContCODAPlansColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalContCODAPlansNull()
            Me(Me.tableqrySummary_F499R3.TotalContCODAPlansColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalSalActNo324Null() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalSalActNo324Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalSalActNo324Null()
            Me(Me.tableqrySummary_F499R3.TotalSalActNo324Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalCostPensionAnnuityNull() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalCostPensionAnnuityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalCostPensionAnnuityNull()
            Me(Me.tableqrySummary_F499R3.TotalCostPensionAnnuityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalSaveDuplicateNull() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.TotalSaveDuplicateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalSaveDuplicateNull()
            Me(Me.tableqrySummary_F499R3.TotalSaveDuplicateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsB113Null() As Boolean
            Return Me.IsNull(Me.tableqrySummary_F499R3.B113Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetB113Null()
            Me(Me.tableqrySummary_F499R3.B113Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF499R2W2_NoCorrRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblF499R2W2_NoCorr As tblF499R2W2_NoCorrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF499R2W2_NoCorr = CType(Me.Table,tblF499R2W2_NoCorrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID' in table 'tblF499R2W2_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.EmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.SocialSecurityNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompleteName() As String
            Get
                If Me.IsCompleteNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.CompleteNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.CompleteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F499R2W2ControlNumber() As String
            Get
                If Me.IsF499R2W2ControlNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.F499R2W2ControlNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.F499R2W2ControlNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F499R2W2ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.F499R2W2IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ID' in table 'tblF499R2W2_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.F499R2W2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstName() As String
            Get
                If Me.IsFirstNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.FirstNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MiddleName() As String
            Get
                If Me.IsMiddleNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.MiddleNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.MiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastFather() As String
            Get
                If Me.IsLastFatherNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.LastFatherColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.LastFatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastMother() As String
            Get
                If Me.IsLastMotherNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.LastMotherColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.LastMotherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address1() As String
            Get
                If Me.IsAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.Address1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address2() As String
            Get
                If Me.IsAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.Address2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City() As String
            Get
                If Me.IsCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.CityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property State() As String
            Get
                If Me.IsStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.StateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZipCode() As String
            Get
                If Me.IsZipCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.ZipCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.ZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F499R2W2DatePenStart() As String
            Get
                If Me.IsF499R2W2DatePenStartNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R2W2_NoCorr.F499R2W2DatePenStartColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R2W2_NoCorr.F499R2W2DatePenStartColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
