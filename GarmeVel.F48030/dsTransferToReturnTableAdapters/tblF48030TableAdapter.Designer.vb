Namespace dsTransferToReturnTableAdapters
    
    Partial Public Class tblF48030TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal EntityID As Global.System.Nullable(Of Integer),  _
                    ByVal F48030_C1_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid01 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid02 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid03 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid04 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid05 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid06 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid07 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid08 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid09 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid10 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid11 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaid12 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPaidTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith01 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith02 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith03 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith04 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith05 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith06 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith07 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith08 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith09 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith10 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith11 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWith12 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWithTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep01 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep02 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep03 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep04 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep05 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep06 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep07 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep08 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep09 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep10 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep11 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDep12 As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxDepTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C1_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030ID As Integer,  _
                    ByVal Original_EntityID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_EntityID1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_F48030_C1_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L011 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L021 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L031 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L041 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L051 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L061 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L071 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L081 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L091 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L101 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_Total1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L011 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L021 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L031 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L041 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L051 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L061 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L071 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L081 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L091 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L101 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_Total1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid011 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid021 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid031 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid041 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid051 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid061 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid071 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid081 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid091 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid101 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid111 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid121 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaidTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaidTotal1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith011 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith021 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith031 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith041 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith051 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith061 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith071 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith081 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith091 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith101 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith111 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith121 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWithTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWithTotal1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L011 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L021 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L031 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L041 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L051 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L061 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L071 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L081 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L091 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L101 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep011 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep021 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep031 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep041 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep051 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep061 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep071 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep081 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep091 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep101 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep111 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep121 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDepTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDepTotal1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L111 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L111 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L111 As Global.System.Nullable(Of Decimal)) As Integer
            If (EntityID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(F48030_C1_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(F48030_C1_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(F48030_C1_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(F48030_C1_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(F48030_C1_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(F48030_C1_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(F48030_C1_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(F48030_C1_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(F48030_C1_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(F48030_C1_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(F48030_C1_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(F48030_C2_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(F48030_C2_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(F48030_C2_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(F48030_C2_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(F48030_C2_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(F48030_C2_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(F48030_C2_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(F48030_C2_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(F48030_C2_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(F48030_C2_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(F48030_C2_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(TaxPaid01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(TaxPaid02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(TaxPaid03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(TaxPaid04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TaxPaid05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TaxPaid06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(TaxPaid07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(TaxPaid08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TaxPaid09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(TaxPaid10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(TaxPaid11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(TaxPaid12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (TaxPaidTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(TaxPaidTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (TaxWith01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(TaxWith01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (TaxWith02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(TaxWith02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (TaxWith03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(TaxWith03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (TaxWith04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(TaxWith04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (TaxWith05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(TaxWith05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (TaxWith06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(TaxWith06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (TaxWith07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(TaxWith07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (TaxWith08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(TaxWith08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (TaxWith09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(TaxWith09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TaxWith10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(TaxWith10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (TaxWith11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(TaxWith11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (TaxWith12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(TaxWith12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (TaxWithTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(TaxWithTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(F48030_C5_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(F48030_C5_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(F48030_C5_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(F48030_C5_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(F48030_C5_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(F48030_C5_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(F48030_C5_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(F48030_C5_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(F48030_C5_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(F48030_C5_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (TaxDep01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(TaxDep01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (TaxDep02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(TaxDep02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (TaxDep03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(TaxDep03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (TaxDep04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(TaxDep04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (TaxDep05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(TaxDep05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (TaxDep06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(TaxDep06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (TaxDep07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(TaxDep07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (TaxDep08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(TaxDep08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (TaxDep09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(TaxDep09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (TaxDep10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(TaxDep10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (TaxDep11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(TaxDep11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (TaxDep12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(TaxDep12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (TaxDepTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(TaxDepTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(F48030_C1_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(F48030_C2_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(F48030_C5_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_F48030ID,Integer)
            If (Original_EntityID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_EntityID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_EntityID1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_EntityID1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_F48030_C1_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L011.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_F48030_C1_L011.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_F48030_C1_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L021.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_F48030_C1_L021.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_F48030_C1_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L031.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_F48030_C1_L031.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_F48030_C1_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L041.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_F48030_C1_L041.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_F48030_C1_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L051.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_F48030_C1_L051.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_F48030_C1_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L061.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_F48030_C1_L061.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_F48030_C1_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L071.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_F48030_C1_L071.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_F48030_C1_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L081.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_F48030_C1_L081.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_F48030_C1_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L091.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_F48030_C1_L091.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_F48030_C1_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L101.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_F48030_C1_L101.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_F48030_C1_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_Total1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_F48030_C1_Total1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_F48030_C2_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L011.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_F48030_C2_L011.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_F48030_C2_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L021.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_F48030_C2_L021.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_F48030_C2_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L031.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_F48030_C2_L031.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_F48030_C2_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L041.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_F48030_C2_L041.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_F48030_C2_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L051.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_F48030_C2_L051.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_F48030_C2_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L061.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_F48030_C2_L061.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_F48030_C2_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L071.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_F48030_C2_L071.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_F48030_C2_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L081.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_F48030_C2_L081.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_F48030_C2_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L091.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_F48030_C2_L091.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_F48030_C2_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L101.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_F48030_C2_L101.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_F48030_C2_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_Total1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_F48030_C2_Total1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_TaxPaid01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid011.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_TaxPaid011.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_TaxPaid02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid021.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_TaxPaid021.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_TaxPaid03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid031.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_TaxPaid031.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_TaxPaid04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid041.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_TaxPaid041.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_TaxPaid05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid051.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_TaxPaid051.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_TaxPaid06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid061.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_TaxPaid061.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_TaxPaid07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid071.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_TaxPaid071.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_TaxPaid08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid081.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_TaxPaid081.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_TaxPaid09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid091.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_TaxPaid091.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_TaxPaid10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid101.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_TaxPaid101.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_TaxPaid11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid111.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_TaxPaid111.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_TaxPaid12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid121.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_TaxPaid121.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaidTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_TaxPaidTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaidTotal1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_TaxPaidTotal1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_TaxWith01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith011.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_TaxWith011.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_TaxWith02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith021.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_TaxWith021.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_TaxWith03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith031.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_TaxWith031.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_TaxWith04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith041.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_TaxWith041.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_TaxWith05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith051.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_TaxWith051.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_TaxWith06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith061.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_TaxWith061.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_TaxWith07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith071.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_TaxWith071.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_TaxWith08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith081.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_TaxWith081.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_TaxWith09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith091.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_TaxWith091.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_TaxWith10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith101.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_TaxWith101.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_TaxWith11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith111.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_TaxWith111.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_TaxWith12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith121.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_TaxWith121.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWithTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_TaxWithTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWithTotal1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_TaxWithTotal1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_F48030_C5_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L011.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_F48030_C5_L011.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_F48030_C5_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L021.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_F48030_C5_L021.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_F48030_C5_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L031.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_F48030_C5_L031.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_F48030_C5_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L041.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_F48030_C5_L041.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_F48030_C5_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L051.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_F48030_C5_L051.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_F48030_C5_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L061.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_F48030_C5_L061.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_F48030_C5_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L071.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_F48030_C5_L071.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_F48030_C5_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L081.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_F48030_C5_L081.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_F48030_C5_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L091.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_F48030_C5_L091.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_F48030_C5_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L101.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_F48030_C5_L101.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_TaxDep01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep011.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_TaxDep011.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_TaxDep02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep021.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_TaxDep021.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_TaxDep03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep031.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_TaxDep031.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_TaxDep04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep041.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_TaxDep041.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_TaxDep05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep051.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_TaxDep051.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_TaxDep06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep061.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_TaxDep061.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_TaxDep07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep071.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_TaxDep071.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_TaxDep08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep081.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_TaxDep081.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_TaxDep09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep091.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_TaxDep091.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_TaxDep10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep101.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_TaxDep101.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_TaxDep11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep111.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_TaxDep111.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_TaxDep12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep121.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_TaxDep121.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDepTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_TaxDepTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDepTotal1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_TaxDepTotal1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_F48030_C1_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L111.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_F48030_C1_L111.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_F48030_C2_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L111.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_F48030_C2_L111.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_F48030_C5_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L111.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_F48030_C5_L111.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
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
