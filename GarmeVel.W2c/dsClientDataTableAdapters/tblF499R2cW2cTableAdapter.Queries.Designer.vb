Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF499R2cW2cTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function FormCount(ByVal EntityID As Global.System.Nullable(Of Integer)) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            If (EntityID.HasValue = true) Then
                command.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertW2c( _
                    ByVal EmployeeID As Global.System.Nullable(Of Integer),  _
                    ByVal F499R2W2ID As Global.System.Nullable(Of Integer),  _
                    ByVal EntityID As Global.System.Nullable(Of Integer),  _
                    ByVal SocialSecurityNoCorr As String,  _
                    ByVal FirstNameCorr As String,  _
                    ByVal MiddleNameCorr As String,  _
                    ByVal LastFatherCorr As String,  _
                    ByVal LastMotherCorr As String,  _
                    ByVal Address1Corr As String,  _
                    ByVal Address2Corr As String,  _
                    ByVal CityCorr As String,  _
                    ByVal StateCorr As String,  _
                    ByVal ZipCodeCorr As String,  _
                    ByVal SocialSecurityNo As String,  _
                    ByVal FirstName As String,  _
                    ByVal MiddleName As String,  _
                    ByVal LastFather As String,  _
                    ByVal LastMother As String,  _
                    ByVal CompleteName As String,  _
                    ByVal DatePenStart As String,  _
                    ByVal ControlNumber As String,  _
                    ByVal CostPensionAnnuity As Global.System.Nullable(Of Decimal),  _
                    ByVal Wages As Global.System.Nullable(Of Decimal),  _
                    ByVal Commissions As Global.System.Nullable(Of Decimal),  _
                    ByVal Allowances As Global.System.Nullable(Of Decimal),  _
                    ByVal Tips As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalWages As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal RetirementFund As Global.System.Nullable(Of Decimal),  _
                    ByVal ContCODAPlans As Global.System.Nullable(Of Decimal),  _
                    ByVal SalActNo324 As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecWages As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecTaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal MedWagesTips As Global.System.Nullable(Of Decimal),  _
                    ByVal MedTaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecTips As Global.System.Nullable(Of Decimal),  _
                    ByVal UncSocSecTaxTips As Global.System.Nullable(Of Decimal),  _
                    ByVal UncMedTaxTips As Global.System.Nullable(Of Decimal),  _
                    ByVal PayYearCorr As String,  _
                    ByVal OperationCloseDateCorr As String,  _
                    ByVal ReimbursedExpenses As Global.System.Nullable(Of Decimal),  _
                    ByVal HealthCoverage As Global.System.Nullable(Of Decimal),  _
                    ByVal Contributions As Global.System.Nullable(Of Decimal),  _
                    ByVal SaveDuplicate As Global.System.Nullable(Of Decimal)) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            If (EmployeeID.HasValue = true) Then
                command.Parameters(0).Value = CType(EmployeeID.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ID.HasValue = true) Then
                command.Parameters(1).Value = CType(F499R2W2ID.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (EntityID.HasValue = true) Then
                command.Parameters(2).Value = CType(EntityID.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SocialSecurityNoCorr Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(SocialSecurityNoCorr,String)
            End If
            If (FirstNameCorr Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(FirstNameCorr,String)
            End If
            If (MiddleNameCorr Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(MiddleNameCorr,String)
            End If
            If (LastFatherCorr Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(LastFatherCorr,String)
            End If
            If (LastMotherCorr Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(LastMotherCorr,String)
            End If
            If (Address1Corr Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Address1Corr,String)
            End If
            If (Address2Corr Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Address2Corr,String)
            End If
            If (CityCorr Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(CityCorr,String)
            End If
            If (StateCorr Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(StateCorr,String)
            End If
            If (ZipCodeCorr Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(ZipCodeCorr,String)
            End If
            If (SocialSecurityNo Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(SocialSecurityNo,String)
            End If
            If (FirstName Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(FirstName,String)
            End If
            If (MiddleName Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(MiddleName,String)
            End If
            If (LastFather Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(LastFather,String)
            End If
            If (LastMother Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(LastMother,String)
            End If
            If (CompleteName Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(CompleteName,String)
            End If
            If (DatePenStart Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(DatePenStart,String)
            End If
            If (ControlNumber Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(ControlNumber,String)
            End If
            If (CostPensionAnnuity.HasValue = true) Then
                command.Parameters(21).Value = CType(CostPensionAnnuity.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Wages.HasValue = true) Then
                command.Parameters(22).Value = CType(Wages.Value,Decimal)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Commissions.HasValue = true) Then
                command.Parameters(23).Value = CType(Commissions.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Allowances.HasValue = true) Then
                command.Parameters(24).Value = CType(Allowances.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Tips.HasValue = true) Then
                command.Parameters(25).Value = CType(Tips.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (TotalWages.HasValue = true) Then
                command.Parameters(26).Value = CType(TotalWages.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TaxWithheld.HasValue = true) Then
                command.Parameters(27).Value = CType(TaxWithheld.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (RetirementFund.HasValue = true) Then
                command.Parameters(28).Value = CType(RetirementFund.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ContCODAPlans.HasValue = true) Then
                command.Parameters(29).Value = CType(ContCODAPlans.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SalActNo324.HasValue = true) Then
                command.Parameters(30).Value = CType(SalActNo324.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SocSecWages.HasValue = true) Then
                command.Parameters(31).Value = CType(SocSecWages.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SocSecTaxWithheld.HasValue = true) Then
                command.Parameters(32).Value = CType(SocSecTaxWithheld.Value,Decimal)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (MedWagesTips.HasValue = true) Then
                command.Parameters(33).Value = CType(MedWagesTips.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (MedTaxWithheld.HasValue = true) Then
                command.Parameters(34).Value = CType(MedTaxWithheld.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SocSecTips.HasValue = true) Then
                command.Parameters(35).Value = CType(SocSecTips.Value,Decimal)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (UncSocSecTaxTips.HasValue = true) Then
                command.Parameters(36).Value = CType(UncSocSecTaxTips.Value,Decimal)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (UncMedTaxTips.HasValue = true) Then
                command.Parameters(37).Value = CType(UncMedTaxTips.Value,Decimal)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PayYearCorr Is Nothing) Then
                command.Parameters(38).Value = Global.System.DBNull.Value
            Else
                command.Parameters(38).Value = CType(PayYearCorr,String)
            End If
            If (OperationCloseDateCorr Is Nothing) Then
                command.Parameters(39).Value = Global.System.DBNull.Value
            Else
                command.Parameters(39).Value = CType(OperationCloseDateCorr,String)
            End If
            If (ReimbursedExpenses.HasValue = true) Then
                command.Parameters(40).Value = CType(ReimbursedExpenses.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (HealthCoverage.HasValue = true) Then
                command.Parameters(41).Value = CType(HealthCoverage.Value,Decimal)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Contributions.HasValue = true) Then
                command.Parameters(42).Value = CType(Contributions.Value,Decimal)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SaveDuplicate.HasValue = true) Then
                command.Parameters(43).Value = CType(SaveDuplicate.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateEfiledtoTrueState(ByVal EFiledDate As Global.System.Nullable(Of Date), ByVal Original_EntityID As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            If (EFiledDate.HasValue = true) Then
                command.Parameters(0).Value = CType(EFiledDate.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Original_EntityID.HasValue = true) Then
                command.Parameters(1).Value = CType(Original_EntityID.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
