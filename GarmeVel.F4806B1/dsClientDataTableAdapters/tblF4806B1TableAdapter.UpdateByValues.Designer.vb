Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF4806B1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal F4806B1_C1_L01 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C1_L02 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C1_L03 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C1_L04 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C1_L05 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C1_L06 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C1_L07 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C1_L08 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C1_L09 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C2_L01 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C2_L02 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C2_L03 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C2_L04 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C2_L05 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C2_L06 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C2_L07 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C2_L08 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C2_L09 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C3_L01 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C3_L02 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C3_L03 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C3_L04 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C3_L05 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C3_L06 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C3_L07 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C3_L08 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C3_L09 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C4_L01 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C4_L02 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C4_L03 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C4_L04 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C4_L05 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C4_L06 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C4_L07 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C4_L08 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C4_L09 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C5_L01 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C5_L02 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C5_L03 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C5_L04 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C5_L05 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C5_L06 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C5_L07 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C5_L08 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C5_L09 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C6_L01 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C6_L02 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C6_L03 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C6_L04 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C6_L05 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C6_L06 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C6_L07 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C6_L08 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C6_L09 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C7_L01 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C7_L02 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C7_L03 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C7_L04 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C7_L05 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C7_L06 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C7_L07 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C7_L08 As Global.System.Nullable(Of Decimal), ByVal F4806B1_C7_L09 As Global.System.Nullable(Of Decimal), ByVal TaxPaid01 As Global.System.Nullable(Of Decimal), ByVal TaxPaid02 As Global.System.Nullable(Of Decimal), ByVal TaxPaid03 As Global.System.Nullable(Of Decimal), ByVal TaxPaid04 As Global.System.Nullable(Of Decimal), ByVal TaxPaid05 As Global.System.Nullable(Of Decimal), ByVal TaxPaid06 As Global.System.Nullable(Of Decimal), ByVal TaxPaid07 As Global.System.Nullable(Of Decimal), ByVal TaxPaid08 As Global.System.Nullable(Of Decimal), ByVal TaxPaid09 As Global.System.Nullable(Of Decimal), ByVal TaxPaid10 As Global.System.Nullable(Of Decimal), ByVal TaxPaid11 As Global.System.Nullable(Of Decimal), ByVal TaxPaid12 As Global.System.Nullable(Of Decimal), ByVal TaxPaidTotal As Global.System.Nullable(Of Decimal), ByVal TaxWith01 As Global.System.Nullable(Of Decimal), ByVal TaxWith02 As Global.System.Nullable(Of Decimal), ByVal TaxWith03 As Global.System.Nullable(Of Decimal), ByVal TaxWith04 As Global.System.Nullable(Of Decimal), ByVal TaxWith05 As Global.System.Nullable(Of Decimal), ByVal TaxWith06 As Global.System.Nullable(Of Decimal), ByVal TaxWith07 As Global.System.Nullable(Of Decimal), ByVal TaxWith08 As Global.System.Nullable(Of Decimal), ByVal TaxWith09 As Global.System.Nullable(Of Decimal), ByVal TaxWith10 As Global.System.Nullable(Of Decimal), ByVal TaxWith11 As Global.System.Nullable(Of Decimal), ByVal TaxWith12 As Global.System.Nullable(Of Decimal), ByVal TaxWithTotal As Global.System.Nullable(Of Decimal), ByVal TaxDep01 As Global.System.Nullable(Of Decimal), ByVal TaxDep02 As Global.System.Nullable(Of Decimal), ByVal TaxDep03 As Global.System.Nullable(Of Decimal), ByVal TaxDep04 As Global.System.Nullable(Of Decimal), ByVal TaxDep05 As Global.System.Nullable(Of Decimal), ByVal TaxDep06 As Global.System.Nullable(Of Decimal), ByVal TaxDep07 As Global.System.Nullable(Of Decimal), ByVal TaxDep08 As Global.System.Nullable(Of Decimal), ByVal TaxDep09 As Global.System.Nullable(Of Decimal), ByVal TaxDep10 As Global.System.Nullable(Of Decimal), ByVal TaxDep11 As Global.System.Nullable(Of Decimal), ByVal TaxDep12 As Global.System.Nullable(Of Decimal), ByVal TaxDepTotal As Global.System.Nullable(Of Decimal), ByVal Diff01 As Global.System.Nullable(Of Decimal), ByVal Diff02 As Global.System.Nullable(Of Decimal), ByVal Diff03 As Global.System.Nullable(Of Decimal), ByVal Diff04 As Global.System.Nullable(Of Decimal), ByVal Diff05 As Global.System.Nullable(Of Decimal), ByVal Diff06 As Global.System.Nullable(Of Decimal), ByVal Diff07 As Global.System.Nullable(Of Decimal), ByVal Diff08 As Global.System.Nullable(Of Decimal), ByVal Diff09 As Global.System.Nullable(Of Decimal), ByVal Diff10 As Global.System.Nullable(Of Decimal), ByVal Diff11 As Global.System.Nullable(Of Decimal), ByVal Diff12 As Global.System.Nullable(Of Decimal), ByVal DiffTotal As Global.System.Nullable(Of Decimal), ByVal AmountToPaid As Global.System.Nullable(Of Decimal), ByVal CreditForward As Global.System.Nullable(Of Decimal), ByVal F4806B1Title As String, ByVal F4806B1Date As String, ByVal F4806B1TypeOfIndustry As String, ByVal OrigAmend As Boolean, ByVal ChangeOfAddress As Global.System.Nullable(Of Integer), ByVal AmendedDate As String, ByVal Original_F4806B1ID As Integer) As Integer
            If (F4806B1_C1_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(F4806B1_C1_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C1_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(F4806B1_C1_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C1_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(F4806B1_C1_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C1_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(F4806B1_C1_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C1_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(F4806B1_C1_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C1_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(F4806B1_C1_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C1_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(F4806B1_C1_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C1_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(F4806B1_C1_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C1_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(F4806B1_C1_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C2_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(F4806B1_C2_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C2_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(F4806B1_C2_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C2_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(F4806B1_C2_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C2_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(F4806B1_C2_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C2_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(F4806B1_C2_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C2_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(F4806B1_C2_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C2_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(F4806B1_C2_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C2_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(F4806B1_C2_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C2_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(F4806B1_C2_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C3_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(F4806B1_C3_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C3_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(F4806B1_C3_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C3_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(F4806B1_C3_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C3_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(F4806B1_C3_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C3_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(F4806B1_C3_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C3_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(F4806B1_C3_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C3_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(F4806B1_C3_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C3_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(F4806B1_C3_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C3_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(F4806B1_C3_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C4_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(F4806B1_C4_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C4_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(F4806B1_C4_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C4_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(F4806B1_C4_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C4_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(F4806B1_C4_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C4_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(F4806B1_C4_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C4_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(F4806B1_C4_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C4_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(F4806B1_C4_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C4_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(F4806B1_C4_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C4_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(F4806B1_C4_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C5_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(F4806B1_C5_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C5_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(F4806B1_C5_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C5_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(F4806B1_C5_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C5_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(F4806B1_C5_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C5_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(F4806B1_C5_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C5_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(F4806B1_C5_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C5_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(F4806B1_C5_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C5_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(F4806B1_C5_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C5_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(F4806B1_C5_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C6_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(F4806B1_C6_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C6_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(F4806B1_C6_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C6_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(F4806B1_C6_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C6_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(F4806B1_C6_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C6_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(F4806B1_C6_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C6_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(F4806B1_C6_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C6_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(F4806B1_C6_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C6_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(F4806B1_C6_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C6_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(F4806B1_C6_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C7_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(F4806B1_C7_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C7_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(F4806B1_C7_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C7_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(F4806B1_C7_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C7_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(F4806B1_C7_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C7_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(F4806B1_C7_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C7_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(F4806B1_C7_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C7_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(F4806B1_C7_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C7_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(F4806B1_C7_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (F4806B1_C7_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(F4806B1_C7_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(TaxPaid01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(TaxPaid02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(TaxPaid03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(TaxPaid04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(TaxPaid05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(TaxPaid06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(TaxPaid07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(TaxPaid08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(TaxPaid09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(TaxPaid10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(TaxPaid11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(TaxPaid12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (TaxPaidTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(TaxPaidTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (TaxWith01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(TaxWith01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (TaxWith02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(TaxWith02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (TaxWith03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(TaxWith03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (TaxWith04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(TaxWith04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (TaxWith05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(TaxWith05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (TaxWith06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(TaxWith06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (TaxWith07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(TaxWith07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (TaxWith08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(TaxWith08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (TaxWith09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(TaxWith09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (TaxWith10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(TaxWith10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (TaxWith11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(TaxWith11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (TaxWith12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(TaxWith12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (TaxWithTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(TaxWithTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (TaxDep01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(TaxDep01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (TaxDep02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(TaxDep02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (TaxDep03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(TaxDep03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (TaxDep04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(TaxDep04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (TaxDep05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(TaxDep05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (TaxDep06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(TaxDep06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (TaxDep07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(TaxDep07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (TaxDep08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(TaxDep08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (TaxDep09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(TaxDep09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (TaxDep10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(TaxDep10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (TaxDep11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(TaxDep11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (TaxDep12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(TaxDep12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (TaxDepTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(TaxDepTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Diff01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Diff01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Diff02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Diff02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Diff03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Diff03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Diff04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Diff04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Diff05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Diff05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Diff06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Diff06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Diff07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Diff07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Diff08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Diff08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Diff09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Diff09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Diff10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Diff10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Diff11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Diff11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Diff12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Diff12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (DiffTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(DiffTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (AmountToPaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(AmountToPaid.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (CreditForward.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(CreditForward.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (F4806B1Title Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(F4806B1Title,String)
            End If
            If (F4806B1Date Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(F4806B1Date,String)
            End If
            If (F4806B1TypeOfIndustry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(F4806B1TypeOfIndustry,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(OrigAmend,Boolean)
            If (ChangeOfAddress.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(ChangeOfAddress.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (AmendedDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(AmendedDate,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_F4806B1ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
