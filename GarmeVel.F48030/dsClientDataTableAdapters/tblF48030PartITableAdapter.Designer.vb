Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF48030PartITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal EntityID As Global.System.Nullable(Of Integer),  _
                    ByVal SameAsPostal As Boolean,  _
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
                    ByVal F48030_C2_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L10 As Global.System.Nullable(Of Decimal),  _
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
                    ByVal F48030_C5_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal AmendedDate As String,  _
                    ByVal F48030_C1_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030ID As Integer,  _
                    ByVal Original_EntityID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SameAsPostal As Boolean,  _
                    ByVal Original_F48030_C1_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C1_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_Total As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AmendedDate As String,  _
                    ByVal Original_F48030_C1_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C3_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C4_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C5_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L11 As Global.System.Nullable(Of Decimal)) As Integer
            If (EntityID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SameAsPostal,Boolean)
            If (F48030_C1_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(F48030_C1_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(F48030_C1_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(F48030_C1_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(F48030_C1_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(F48030_C1_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(F48030_C1_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(F48030_C1_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(F48030_C1_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(F48030_C1_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(F48030_C1_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(F48030_C1_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(F48030_C2_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(F48030_C2_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(F48030_C2_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(F48030_C2_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(F48030_C2_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(F48030_C2_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(F48030_C2_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(F48030_C2_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(F48030_C2_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(F48030_C2_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(F48030_C2_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(F48030_C3_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(F48030_C3_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(F48030_C3_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(F48030_C3_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(F48030_C3_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(F48030_C3_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(F48030_C3_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(F48030_C3_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(F48030_C3_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(F48030_C3_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(F48030_C4_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(F48030_C4_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(F48030_C4_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(F48030_C4_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(F48030_C4_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(F48030_C4_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(F48030_C4_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(F48030_C4_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(F48030_C4_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(F48030_C4_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(F48030_C5_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(F48030_C5_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(F48030_C5_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(F48030_C5_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(F48030_C5_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(F48030_C5_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(F48030_C5_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(F48030_C5_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(F48030_C5_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(F48030_C5_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(F48030_C5_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(F48030_C6_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(F48030_C6_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(F48030_C6_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(F48030_C6_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(F48030_C6_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(F48030_C6_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(F48030_C6_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(F48030_C6_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(F48030_C6_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(F48030_C6_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(F48030_C7_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(F48030_C7_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(F48030_C7_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(F48030_C7_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(F48030_C7_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(F48030_C7_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(F48030_C7_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(F48030_C7_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(F48030_C7_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(F48030_C7_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (AmendedDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(AmendedDate,String)
            End If
            If (F48030_C1_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(F48030_C1_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(F48030_C2_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(F48030_C3_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(F48030_C4_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(F48030_C5_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(F48030_C6_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(F48030_C7_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_F48030ID,Integer)
            If (Original_EntityID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_EntityID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_SameAsPostal,Boolean)
            If (Original_F48030_C1_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_F48030_C1_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_F48030_C1_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_F48030_C1_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_F48030_C1_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_F48030_C1_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_F48030_C1_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_F48030_C1_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_F48030_C1_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_F48030_C1_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_F48030_C1_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_F48030_C1_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_F48030_C2_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_F48030_C2_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_F48030_C2_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_F48030_C2_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_F48030_C2_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_F48030_C2_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_F48030_C2_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_F48030_C2_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_F48030_C2_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_F48030_C2_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_F48030_C2_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_F48030_C3_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_F48030_C3_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_F48030_C3_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_F48030_C3_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_F48030_C3_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_F48030_C3_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_F48030_C3_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_F48030_C3_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_F48030_C3_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_F48030_C3_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_F48030_C4_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_F48030_C4_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_F48030_C4_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_F48030_C4_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_F48030_C4_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_F48030_C4_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_F48030_C4_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_F48030_C4_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_F48030_C4_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_F48030_C4_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_F48030_C5_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_F48030_C5_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_F48030_C5_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_F48030_C5_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_F48030_C5_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_F48030_C5_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_F48030_C5_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_F48030_C5_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_F48030_C5_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_F48030_C5_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_F48030_C5_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_F48030_C6_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_F48030_C6_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_F48030_C6_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_F48030_C6_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_F48030_C6_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_F48030_C6_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_F48030_C6_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_F48030_C6_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_F48030_C6_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_F48030_C6_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_F48030_C7_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_F48030_C7_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_F48030_C7_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_F48030_C7_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_F48030_C7_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_F48030_C7_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_F48030_C7_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_F48030_C7_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_F48030_C7_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_F48030_C7_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_AmendedDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_AmendedDate,String)
            End If
            If (Original_F48030_C1_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_F48030_C1_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_F48030_C2_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_F48030_C3_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_F48030_C4_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_F48030_C5_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_F48030_C6_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_F48030_C7_L11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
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
