Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF499R2W2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Overloads Function UpdateAllControlNumbers(ByVal F499R2W2ControlNumber As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(13)
            If (F499R2W2ControlNumber Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(F499R2W2ControlNumber,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Overloads Function UpdateByEmpID( _
                    ByVal EntityID As Global.System.Nullable(Of Integer),  _
                    ByVal F499R2W2ControlNumber As String,  _
                    ByVal F499R2W2DatePenStart As String,  _
                    ByVal F499R2W2CostPensionAnnuity As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2Wages As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2Commissions As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2Allowances As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2Tips As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2ReimbursedExpenses As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2TaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2RetirementFund As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2ContCODAPlans As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2SocSecWages As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2SocSecTaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2MedWagesTips As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2SocSecTips As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2UncSocSecTaxTips As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2UncMedTaxTips As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2SalActNO324 As Global.System.Nullable(Of Decimal),  _
                    ByVal ImportID As Global.System.Nullable(Of Integer),  _
                    ByVal GroupCode As String,  _
                    ByVal Efiled As Global.System.Nullable(Of Boolean),  _
                    ByVal EfiledDate As Global.System.Nullable(Of Date),  _
                    ByVal EfiledTime As Global.System.Nullable(Of Date),  _
                    ByVal F499R2W2MedTaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F499R2W2EmployeeID As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(14)
            If (EntityID.HasValue = true) Then
                command.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ControlNumber Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(F499R2W2ControlNumber,String)
            End If
            If (F499R2W2DatePenStart Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(F499R2W2DatePenStart,String)
            End If
            If (F499R2W2CostPensionAnnuity.HasValue = true) Then
                command.Parameters(3).Value = CType(F499R2W2CostPensionAnnuity.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Wages.HasValue = true) Then
                command.Parameters(4).Value = CType(F499R2W2Wages.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Commissions.HasValue = true) Then
                command.Parameters(5).Value = CType(F499R2W2Commissions.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Allowances.HasValue = true) Then
                command.Parameters(6).Value = CType(F499R2W2Allowances.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Tips.HasValue = true) Then
                command.Parameters(7).Value = CType(F499R2W2Tips.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ReimbursedExpenses.HasValue = true) Then
                command.Parameters(8).Value = CType(F499R2W2ReimbursedExpenses.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2TaxWithheld.HasValue = true) Then
                command.Parameters(9).Value = CType(F499R2W2TaxWithheld.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2RetirementFund.HasValue = true) Then
                command.Parameters(10).Value = CType(F499R2W2RetirementFund.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ContCODAPlans.HasValue = true) Then
                command.Parameters(11).Value = CType(F499R2W2ContCODAPlans.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SocSecWages.HasValue = true) Then
                command.Parameters(12).Value = CType(F499R2W2SocSecWages.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SocSecTaxWithheld.HasValue = true) Then
                command.Parameters(13).Value = CType(F499R2W2SocSecTaxWithheld.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2MedWagesTips.HasValue = true) Then
                command.Parameters(14).Value = CType(F499R2W2MedWagesTips.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SocSecTips.HasValue = true) Then
                command.Parameters(15).Value = CType(F499R2W2SocSecTips.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2UncSocSecTaxTips.HasValue = true) Then
                command.Parameters(16).Value = CType(F499R2W2UncSocSecTaxTips.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2UncMedTaxTips.HasValue = true) Then
                command.Parameters(17).Value = CType(F499R2W2UncMedTaxTips.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SalActNO324.HasValue = true) Then
                command.Parameters(18).Value = CType(F499R2W2SalActNO324.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ImportID.HasValue = true) Then
                command.Parameters(19).Value = CType(ImportID.Value,Integer)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (GroupCode Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(GroupCode,String)
            End If
            If (Efiled.HasValue = true) Then
                command.Parameters(21).Value = CType(Efiled.Value,Boolean)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (EfiledDate.HasValue = true) Then
                command.Parameters(22).Value = CType(EfiledDate.Value,Date)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EfiledTime.HasValue = true) Then
                command.Parameters(23).Value = CType(EfiledTime.Value,Date)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2MedTaxWithheld.HasValue = true) Then
                command.Parameters(24).Value = CType(F499R2W2MedTaxWithheld.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_F499R2W2EmployeeID.HasValue = true) Then
                command.Parameters(25).Value = CType(Original_F499R2W2EmployeeID.Value,Integer)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Overloads Function UpdateEfiledtoTrueState(ByVal EfiledDate As Global.System.Nullable(Of Date), ByVal Original_EntityID As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(15)
            If (EfiledDate.HasValue = true) Then
                command.Parameters(0).Value = CType(EfiledDate.Value,Date)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function UpdateW2( _
                    ByVal EntityID As Global.System.Nullable(Of Integer),  _
                    ByVal F499R2W2ControlNumber As String,  _
                    ByVal F499R2W2EmployeeID As Global.System.Nullable(Of Integer),  _
                    ByVal F499R2W2DatePenStart As String,  _
                    ByVal F499R2W2CostPensionAnnuity As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2Wages As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2Commissions As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2Allowances As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2Tips As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2ReimbursedExpenses As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2TaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2RetirementFund As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2ContCODAPlans As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2SocSecWages As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2SocSecTaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2MedWagesTips As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2SocSecTips As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2UncSocSecTaxTips As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2UncMedTaxTips As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2SalActNO324 As Global.System.Nullable(Of Decimal),  _
                    ByVal ImportID As Global.System.Nullable(Of Integer),  _
                    ByVal GroupCode As String,  _
                    ByVal Efiled As Boolean,  _
                    ByVal EfiledDate As Global.System.Nullable(Of Date),  _
                    ByVal EfiledTime As Global.System.Nullable(Of Date),  _
                    ByVal F499R2W2MedTaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2HealthCoverage As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2Contributions As Global.System.Nullable(Of Decimal),  _
                    ByVal F499R2W2SaveDuplicate As Global.System.Nullable(Of Decimal),  _
                    ByVal NoTaxWithheld As Boolean,  _
                    ByVal Original_F499R2W2EmployeeID As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(16)
            If (EntityID.HasValue = true) Then
                command.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ControlNumber Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(F499R2W2ControlNumber,String)
            End If
            If (F499R2W2EmployeeID.HasValue = true) Then
                command.Parameters(2).Value = CType(F499R2W2EmployeeID.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2DatePenStart Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(F499R2W2DatePenStart,String)
            End If
            If (F499R2W2CostPensionAnnuity.HasValue = true) Then
                command.Parameters(4).Value = CType(F499R2W2CostPensionAnnuity.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Wages.HasValue = true) Then
                command.Parameters(5).Value = CType(F499R2W2Wages.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Commissions.HasValue = true) Then
                command.Parameters(6).Value = CType(F499R2W2Commissions.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Allowances.HasValue = true) Then
                command.Parameters(7).Value = CType(F499R2W2Allowances.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Tips.HasValue = true) Then
                command.Parameters(8).Value = CType(F499R2W2Tips.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ReimbursedExpenses.HasValue = true) Then
                command.Parameters(9).Value = CType(F499R2W2ReimbursedExpenses.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2TaxWithheld.HasValue = true) Then
                command.Parameters(10).Value = CType(F499R2W2TaxWithheld.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2RetirementFund.HasValue = true) Then
                command.Parameters(11).Value = CType(F499R2W2RetirementFund.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ContCODAPlans.HasValue = true) Then
                command.Parameters(12).Value = CType(F499R2W2ContCODAPlans.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SocSecWages.HasValue = true) Then
                command.Parameters(13).Value = CType(F499R2W2SocSecWages.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SocSecTaxWithheld.HasValue = true) Then
                command.Parameters(14).Value = CType(F499R2W2SocSecTaxWithheld.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2MedWagesTips.HasValue = true) Then
                command.Parameters(15).Value = CType(F499R2W2MedWagesTips.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SocSecTips.HasValue = true) Then
                command.Parameters(16).Value = CType(F499R2W2SocSecTips.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2UncSocSecTaxTips.HasValue = true) Then
                command.Parameters(17).Value = CType(F499R2W2UncSocSecTaxTips.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2UncMedTaxTips.HasValue = true) Then
                command.Parameters(18).Value = CType(F499R2W2UncMedTaxTips.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SalActNO324.HasValue = true) Then
                command.Parameters(19).Value = CType(F499R2W2SalActNO324.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ImportID.HasValue = true) Then
                command.Parameters(20).Value = CType(ImportID.Value,Integer)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (GroupCode Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(GroupCode,String)
            End If
            command.Parameters(22).Value = CType(Efiled,Boolean)
            If (EfiledDate.HasValue = true) Then
                command.Parameters(23).Value = CType(EfiledDate.Value,Date)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (EfiledTime.HasValue = true) Then
                command.Parameters(24).Value = CType(EfiledTime.Value,Date)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2MedTaxWithheld.HasValue = true) Then
                command.Parameters(25).Value = CType(F499R2W2MedTaxWithheld.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2HealthCoverage.HasValue = true) Then
                command.Parameters(26).Value = CType(F499R2W2HealthCoverage.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Contributions.HasValue = true) Then
                command.Parameters(27).Value = CType(F499R2W2Contributions.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SaveDuplicate.HasValue = true) Then
                command.Parameters(28).Value = CType(F499R2W2SaveDuplicate.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            command.Parameters(29).Value = CType(NoTaxWithheld,Boolean)
            If (Original_F499R2W2EmployeeID.HasValue = true) Then
                command.Parameters(30).Value = CType(Original_F499R2W2EmployeeID.Value,Integer)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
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
