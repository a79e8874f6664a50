Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF499R2W2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal EntityID As Global.System.Nullable(Of Integer), ByVal F499R2W2ControlNumber As String, ByVal F499R2W2EmployeeID As Global.System.Nullable(Of Integer), ByVal F499R2W2DatePenStart As String, ByVal F499R2W2CostPensionAnnuity As Global.System.Nullable(Of Decimal), ByVal F499R2W2Wages As Global.System.Nullable(Of Decimal), ByVal F499R2W2Commissions As Global.System.Nullable(Of Decimal), ByVal F499R2W2Allowances As Global.System.Nullable(Of Decimal), ByVal F499R2W2Tips As Global.System.Nullable(Of Decimal), ByVal F499R2W2ReimbursedExpenses As Global.System.Nullable(Of Decimal), ByVal F499R2W2TaxWithheld As Global.System.Nullable(Of Decimal), ByVal F499R2W2RetirementFund As Global.System.Nullable(Of Decimal), ByVal F499R2W2ContCODAPlans As Global.System.Nullable(Of Decimal), ByVal F499R2W2SocSecWages As Global.System.Nullable(Of Decimal), ByVal F499R2W2SocSecTaxWithheld As Global.System.Nullable(Of Decimal), ByVal F499R2W2MedWagesTips As Global.System.Nullable(Of Decimal), ByVal F499R2W2SocSecTips As Global.System.Nullable(Of Decimal), ByVal F499R2W2UncSocSecTaxTips As Global.System.Nullable(Of Decimal), ByVal F499R2W2UncMedTaxTips As Global.System.Nullable(Of Decimal), ByVal F499R2W2SalActNO324 As Global.System.Nullable(Of Decimal), ByVal ImportID As Global.System.Nullable(Of Integer), ByVal GroupCode As String, ByVal Efiled As Boolean, ByVal EfiledDate As Global.System.Nullable(Of Date), ByVal EfiledTime As Global.System.Nullable(Of Date), ByVal F499R2W2MedTaxWithheld As Global.System.Nullable(Of Decimal), ByVal F499R2W2HealthCoverage As Global.System.Nullable(Of Decimal), ByVal F499R2W2Contributions As Global.System.Nullable(Of Decimal), ByVal F499R2W2SaveDuplicate As Global.System.Nullable(Of Decimal), ByVal NoTaxWithheld As Boolean) As Integer
            If (EntityID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ControlNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(F499R2W2ControlNumber,String)
            End If
            If (F499R2W2EmployeeID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(F499R2W2EmployeeID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2DatePenStart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(F499R2W2DatePenStart,String)
            End If
            If (F499R2W2CostPensionAnnuity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(F499R2W2CostPensionAnnuity.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Wages.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(F499R2W2Wages.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Commissions.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(F499R2W2Commissions.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Allowances.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(F499R2W2Allowances.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Tips.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(F499R2W2Tips.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ReimbursedExpenses.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(F499R2W2ReimbursedExpenses.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2TaxWithheld.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(F499R2W2TaxWithheld.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2RetirementFund.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(F499R2W2RetirementFund.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ContCODAPlans.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(F499R2W2ContCODAPlans.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SocSecWages.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(F499R2W2SocSecWages.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SocSecTaxWithheld.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(F499R2W2SocSecTaxWithheld.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2MedWagesTips.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(F499R2W2MedWagesTips.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SocSecTips.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(F499R2W2SocSecTips.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2UncSocSecTaxTips.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(F499R2W2UncSocSecTaxTips.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2UncMedTaxTips.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(F499R2W2UncMedTaxTips.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SalActNO324.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(F499R2W2SalActNO324.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ImportID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ImportID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (GroupCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(GroupCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Efiled,Boolean)
            If (EfiledDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(EfiledDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (EfiledTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(EfiledTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2MedTaxWithheld.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(F499R2W2MedTaxWithheld.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2HealthCoverage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(F499R2W2HealthCoverage.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2Contributions.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(F499R2W2Contributions.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2SaveDuplicate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(F499R2W2SaveDuplicate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(NoTaxWithheld,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
