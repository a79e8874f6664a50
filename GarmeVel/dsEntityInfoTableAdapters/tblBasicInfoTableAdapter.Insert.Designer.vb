Namespace dsEntityInfoTableAdapters
    
    Partial Public Class tblBasicInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Insert( _
                    ByVal EntityID As Global.System.Nullable(Of Integer),  _
                    ByVal CompanyName As String,  _
                    ByVal BusinessName As String,  _
                    ByVal CompanyIDNumber As String,  _
                    ByVal EmployerAccountNum As String,  _
                    ByVal ChofferAccountNum As String,  _
                    ByVal PostalAddress1 As String,  _
                    ByVal PostalAddress2 As String,  _
                    ByVal PostalCity As String,  _
                    ByVal PostalState As String,  _
                    ByVal PostalZipCode As String,  _
                    ByVal PhysicalAddress1 As String,  _
                    ByVal PhysicalAddress2 As String,  _
                    ByVal PhysicalCity As String,  _
                    ByVal PhysicalState As String,  _
                    ByVal PhysicalZipCode As String,  _
                    ByVal PhoneNumber As String,  _
                    ByVal TypeofBusiness As Global.System.Nullable(Of Integer),  _
                    ByVal IndustrialCode As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal ContactEmail As String,  _
                    ByVal SpecialistNumber As String,  _
                    ByVal PINSocSec As String,  _
                    ByVal TypeOfDepositor As Global.System.Nullable(Of Integer),  _
                    ByVal OperClosingDate As String,  _
                    ByVal ClosingBussInd As Boolean,  _
                    ByVal MethodOfNotification As Global.System.Nullable(Of Integer),  _
                    ByVal ResubIndicator As Global.System.Nullable(Of Integer),  _
                    ByVal ResubWFID As String,  _
                    ByVal ResubIndicatorCorr As Global.System.Nullable(Of Integer),  _
                    ByVal ResubWFIDCorr As String,  _
                    ByVal TaxYear As String,  _
                    ByVal PayrollType As Global.System.Nullable(Of Integer),  _
                    ByVal PreparerCode As String,  _
                    ByVal EmployerCode As String,  _
                    ByVal AccessCode As String,  _
                    ByVal CompanyPostalAddress1 As String,  _
                    ByVal CompanyPostalAddress2 As String,  _
                    ByVal CompanyPostalCity As String,  _
                    ByVal CompanyPostalState As String,  _
                    ByVal CompanyPostalZip As String,  _
                    ByVal CompanyPhysicalAddress1 As String,  _
                    ByVal CompanyPhysicalAddress2 As String,  _
                    ByVal CompanyPhysicalCity As String,  _
                    ByVal CompanyPhysicalState As String,  _
                    ByVal CompanyPhysicalZip As String,  _
                    ByVal CompanyPhone As String,  _
                    ByVal CompanyTypeofBusiness As Global.System.Nullable(Of Integer),  _
                    ByVal CompanyTaxYear As String,  _
                    ByVal CompanyIndustrialCode As String,  _
                    ByVal CreatedBy As Global.System.Nullable(Of Integer),  _
                    ByVal CreatedDateTime As Global.System.Nullable(Of Date),  _
                    ByVal CompanyPIN As String,  _
                    ByVal CompanyMuninID As Global.System.Nullable(Of Integer),  _
                    ByVal CompanyBankAcct As String,  _
                    ByVal FormType As Global.System.Nullable(Of Short),  _
                    ByVal EFInternetOnly As Boolean,  _
                    ByVal CreatedIn511 As Boolean) As Integer
            If (EntityID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CompanyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CompanyName,String)
            End If
            If (BusinessName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(BusinessName,String)
            End If
            If (CompanyIDNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CompanyIDNumber,String)
            End If
            If (EmployerAccountNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(EmployerAccountNum,String)
            End If
            If (ChofferAccountNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ChofferAccountNum,String)
            End If
            If (PostalAddress1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PostalAddress1,String)
            End If
            If (PostalAddress2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PostalAddress2,String)
            End If
            If (PostalCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PostalCity,String)
            End If
            If (PostalState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PostalState,String)
            End If
            If (PostalZipCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PostalZipCode,String)
            End If
            If (PhysicalAddress1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PhysicalAddress1,String)
            End If
            If (PhysicalAddress2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PhysicalAddress2,String)
            End If
            If (PhysicalCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PhysicalCity,String)
            End If
            If (PhysicalState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(PhysicalState,String)
            End If
            If (PhysicalZipCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(PhysicalZipCode,String)
            End If
            If (PhoneNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(PhoneNumber,String)
            End If
            If (TypeofBusiness.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(TypeofBusiness.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (IndustrialCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(IndustrialCode,String)
            End If
            If (ContactPerson Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ContactPerson,String)
            End If
            If (ContactPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ContactPhone,String)
            End If
            If (ContactEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ContactEmail,String)
            End If
            If (SpecialistNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SpecialistNumber,String)
            End If
            If (PINSocSec Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PINSocSec,String)
            End If
            If (TypeOfDepositor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(TypeOfDepositor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (OperClosingDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(OperClosingDate,String)
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(ClosingBussInd,Boolean)
            If (MethodOfNotification.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MethodOfNotification.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ResubIndicator.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ResubIndicator.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ResubWFID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ResubWFID,String)
            End If
            If (ResubIndicatorCorr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ResubIndicatorCorr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ResubWFIDCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ResubWFIDCorr,String)
            End If
            If (TaxYear Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(TaxYear,String)
            End If
            If (PayrollType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PayrollType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PreparerCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(PreparerCode,String)
            End If
            If (EmployerCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(EmployerCode,String)
            End If
            If (AccessCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(AccessCode,String)
            End If
            If (CompanyPostalAddress1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CompanyPostalAddress1,String)
            End If
            If (CompanyPostalAddress2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(CompanyPostalAddress2,String)
            End If
            If (CompanyPostalCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CompanyPostalCity,String)
            End If
            If (CompanyPostalState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(CompanyPostalState,String)
            End If
            If (CompanyPostalZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(CompanyPostalZip,String)
            End If
            If (CompanyPhysicalAddress1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CompanyPhysicalAddress1,String)
            End If
            If (CompanyPhysicalAddress2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(CompanyPhysicalAddress2,String)
            End If
            If (CompanyPhysicalCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(CompanyPhysicalCity,String)
            End If
            If (CompanyPhysicalState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(CompanyPhysicalState,String)
            End If
            If (CompanyPhysicalZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(CompanyPhysicalZip,String)
            End If
            If (CompanyPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(CompanyPhone,String)
            End If
            If (CompanyTypeofBusiness.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(CompanyTypeofBusiness.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (CompanyTaxYear Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(CompanyTaxYear,String)
            End If
            If (CompanyIndustrialCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(CompanyIndustrialCode,String)
            End If
            If (CreatedBy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(CreatedBy.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (CreatedDateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(CreatedDateTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (CompanyPIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(CompanyPIN,String)
            End If
            If (CompanyMuninID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(CompanyMuninID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (CompanyBankAcct Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(CompanyBankAcct,String)
            End If
            If (FormType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(FormType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(EFInternetOnly,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(CreatedIn511,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand.ExecuteNonQuery,Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
