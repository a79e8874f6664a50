Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF48030PartIITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal EntityID As Global.System.Nullable(Of Short), ByVal TaxPaid01 As Global.System.Nullable(Of Decimal), ByVal TaxPaid02 As Global.System.Nullable(Of Decimal), ByVal TaxPaid03 As Global.System.Nullable(Of Decimal), ByVal TaxPaid04 As Global.System.Nullable(Of Decimal), ByVal TaxPaid05 As Global.System.Nullable(Of Decimal), ByVal TaxPaid06 As Global.System.Nullable(Of Decimal), ByVal TaxPaid07 As Global.System.Nullable(Of Decimal), ByVal TaxPaid08 As Global.System.Nullable(Of Decimal), ByVal TaxPaid09 As Global.System.Nullable(Of Decimal), ByVal TaxPaid10 As Global.System.Nullable(Of Decimal), ByVal TaxPaid11 As Global.System.Nullable(Of Decimal), ByVal TaxPaid12 As Global.System.Nullable(Of Decimal), ByVal TaxPaidTotal As Global.System.Nullable(Of Decimal), ByVal TaxWith01 As Global.System.Nullable(Of Decimal), ByVal TaxWith02 As Global.System.Nullable(Of Decimal), ByVal TaxWith03 As Global.System.Nullable(Of Decimal), ByVal TaxWith04 As Global.System.Nullable(Of Decimal), ByVal TaxWith05 As Global.System.Nullable(Of Decimal), ByVal TaxWith06 As Global.System.Nullable(Of Decimal), ByVal TaxWith07 As Global.System.Nullable(Of Decimal), ByVal TaxWith08 As Global.System.Nullable(Of Decimal), ByVal TaxWith09 As Global.System.Nullable(Of Decimal), ByVal TaxWith10 As Global.System.Nullable(Of Decimal), ByVal TaxWith11 As Global.System.Nullable(Of Decimal), ByVal TaxWith12 As Global.System.Nullable(Of Decimal), ByVal TaxWithTotal As Global.System.Nullable(Of Decimal), ByVal TaxDep01 As Global.System.Nullable(Of Decimal), ByVal TaxDep02 As Global.System.Nullable(Of Decimal), ByVal TaxDep03 As Global.System.Nullable(Of Decimal), ByVal TaxDep04 As Global.System.Nullable(Of Decimal), ByVal TaxDep05 As Global.System.Nullable(Of Decimal), ByVal TaxDep06 As Global.System.Nullable(Of Decimal), ByVal TaxDep07 As Global.System.Nullable(Of Decimal), ByVal TaxDep08 As Global.System.Nullable(Of Decimal), ByVal TaxDep09 As Global.System.Nullable(Of Decimal), ByVal TaxDep10 As Global.System.Nullable(Of Decimal), ByVal TaxDep11 As Global.System.Nullable(Of Decimal), ByVal TaxDep12 As Global.System.Nullable(Of Decimal), ByVal TaxDepTotal As Global.System.Nullable(Of Decimal), ByVal Diff01 As Global.System.Nullable(Of Decimal), ByVal Diff02 As Global.System.Nullable(Of Decimal), ByVal Diff03 As Global.System.Nullable(Of Decimal), ByVal Diff04 As Global.System.Nullable(Of Decimal), ByVal Diff05 As Global.System.Nullable(Of Decimal), ByVal Diff06 As Global.System.Nullable(Of Decimal), ByVal Diff07 As Global.System.Nullable(Of Decimal), ByVal Diff08 As Global.System.Nullable(Of Decimal), ByVal Diff09 As Global.System.Nullable(Of Decimal), ByVal Diff10 As Global.System.Nullable(Of Decimal), ByVal Diff11 As Global.System.Nullable(Of Decimal), ByVal Diff12 As Global.System.Nullable(Of Decimal), ByVal DiffTotal As Global.System.Nullable(Of Decimal), ByVal AmountToPaid As Global.System.Nullable(Of Decimal), ByVal CreditForward As Global.System.Nullable(Of Decimal), ByVal Amended As Boolean, ByVal F48030TypeOfIndustry As String, ByVal EFiled As Boolean, ByVal EfiledDate As Global.System.Nullable(Of Date), ByVal ChangeOfAddress As Global.System.Nullable(Of Integer), ByVal Original_F48030ID As Integer, ByVal Original_EntityID As Global.System.Nullable(Of Short), ByVal Original_TaxPaid01 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid02 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid03 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid04 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid05 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid06 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid07 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid08 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid09 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid10 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid11 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaid12 As Global.System.Nullable(Of Decimal), ByVal Original_TaxPaidTotal As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith01 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith02 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith03 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith04 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith05 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith06 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith07 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith08 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith09 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith10 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith11 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWith12 As Global.System.Nullable(Of Decimal), ByVal Original_TaxWithTotal As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep01 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep02 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep03 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep04 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep05 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep06 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep07 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep08 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep09 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep10 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep11 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDep12 As Global.System.Nullable(Of Decimal), ByVal Original_TaxDepTotal As Global.System.Nullable(Of Decimal), ByVal Original_Diff01 As Global.System.Nullable(Of Decimal), ByVal Original_Diff02 As Global.System.Nullable(Of Decimal), ByVal Original_Diff03 As Global.System.Nullable(Of Decimal), ByVal Original_Diff04 As Global.System.Nullable(Of Decimal), ByVal Original_Diff05 As Global.System.Nullable(Of Decimal), ByVal Original_Diff06 As Global.System.Nullable(Of Decimal), ByVal Original_Diff07 As Global.System.Nullable(Of Decimal), ByVal Original_Diff08 As Global.System.Nullable(Of Decimal), ByVal Original_Diff09 As Global.System.Nullable(Of Decimal), ByVal Original_Diff10 As Global.System.Nullable(Of Decimal), ByVal Original_Diff11 As Global.System.Nullable(Of Decimal), ByVal Original_Diff12 As Global.System.Nullable(Of Decimal), ByVal Original_DiffTotal As Global.System.Nullable(Of Decimal), ByVal Original_AmountToPaid As Global.System.Nullable(Of Decimal), ByVal Original_CreditForward As Global.System.Nullable(Of Decimal), ByVal Original_Amended As Boolean, ByVal Original_F48030TypeOfIndustry As String, ByVal Original_EFiled As Boolean, ByVal Original_EfiledDate As Global.System.Nullable(Of Date), ByVal Original_ChangeOfAddress As Global.System.Nullable(Of Integer)) As Integer
            If (EntityID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EntityID.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TaxPaid01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TaxPaid02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TaxPaid03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TaxPaid04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TaxPaid05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TaxPaid06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TaxPaid07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TaxPaid08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(TaxPaid09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(TaxPaid10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TaxPaid11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(TaxPaid12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (TaxPaidTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(TaxPaidTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (TaxWith01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TaxWith01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (TaxWith02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TaxWith02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TaxWith03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TaxWith03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (TaxWith04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TaxWith04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (TaxWith05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(TaxWith05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (TaxWith06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(TaxWith06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TaxWith07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(TaxWith07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (TaxWith08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TaxWith08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (TaxWith09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(TaxWith09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (TaxWith10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(TaxWith10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (TaxWith11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(TaxWith11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (TaxWith12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(TaxWith12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (TaxWithTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(TaxWithTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TaxDep01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TaxDep01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TaxDep02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TaxDep02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TaxDep03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(TaxDep03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (TaxDep04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(TaxDep04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TaxDep05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TaxDep05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (TaxDep06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(TaxDep06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (TaxDep07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(TaxDep07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (TaxDep08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(TaxDep08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (TaxDep09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(TaxDep09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (TaxDep10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(TaxDep10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (TaxDep11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(TaxDep11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (TaxDep12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(TaxDep12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (TaxDepTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(TaxDepTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Diff01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Diff01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Diff02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Diff02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Diff03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Diff03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Diff04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Diff04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Diff05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Diff05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Diff06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Diff06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Diff07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Diff07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Diff08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Diff08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Diff09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Diff09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Diff10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Diff10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Diff11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Diff11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Diff12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Diff12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (DiffTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(DiffTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (AmountToPaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(AmountToPaid.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (CreditForward.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(CreditForward.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Amended,Boolean)
            If (F48030TypeOfIndustry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(F48030TypeOfIndustry,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(EFiled,Boolean)
            If (EfiledDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(EfiledDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ChangeOfAddress.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(ChangeOfAddress.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_F48030ID,Integer)
            If (Original_EntityID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_EntityID.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_TaxPaid01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_TaxPaid02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_TaxPaid03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_TaxPaid04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_TaxPaid05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_TaxPaid06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_TaxPaid07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_TaxPaid08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_TaxPaid09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_TaxPaid10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_TaxPaid11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_TaxPaid12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaidTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_TaxPaidTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_TaxWith01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_TaxWith02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_TaxWith03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_TaxWith04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_TaxWith05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_TaxWith06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_TaxWith07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_TaxWith08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_TaxWith09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_TaxWith10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_TaxWith11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_TaxWith12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWithTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_TaxWithTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_TaxDep01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_TaxDep02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_TaxDep03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_TaxDep04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_TaxDep05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_TaxDep06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_TaxDep07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_TaxDep08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_TaxDep09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_TaxDep10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_TaxDep11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_TaxDep12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDepTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_TaxDepTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Diff01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Diff02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Diff03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Diff04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Diff05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Diff06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Diff07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Diff08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Diff09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Diff10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Diff11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Diff12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_DiffTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_DiffTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_AmountToPaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_AmountToPaid.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditForward.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_CreditForward.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Amended,Boolean)
            If (Original_F48030TypeOfIndustry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_F48030TypeOfIndustry,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_EFiled,Boolean)
            If (Original_EfiledDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_EfiledDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_ChangeOfAddress.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_ChangeOfAddress.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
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
