Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF48030TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal EntityID As Global.System.Nullable(Of Short),  _
                    ByVal ChangeOfAddress As Global.System.Nullable(Of Integer),  _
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
                    ByVal F48030_C6_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L04 As Global.System.Nullable(Of Decimal),  _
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
                    ByVal F48030_C7_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L10 As Global.System.Nullable(Of Decimal),  _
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
                    ByVal Diff01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Diff12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DiffTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal AmountToPaid As Global.System.Nullable(Of Decimal),  _
                    ByVal CreditForward As Global.System.Nullable(Of Decimal),  _
                    ByVal Amended As Boolean,  _
                    ByVal F48030TypeOfIndustry As String,  _
                    ByVal EFiled As Boolean,  _
                    ByVal EfiledDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_F48030ID As Integer,  _
                    ByVal Original_EntityID As Global.System.Nullable(Of Short),  _
                    ByVal Original_ChangeOfAddress As Global.System.Nullable(Of Integer),  _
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
                    ByVal Original_F48030_C2_L02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C2_L03 As Global.System.Nullable(Of Decimal),  _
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
                    ByVal Original_F48030_C6_L03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C6_L04 As Global.System.Nullable(Of Decimal),  _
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
                    ByVal Original_F48030_C7_L07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F48030_C7_L10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaid12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPaidTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWith12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxWithTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDep12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxDepTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff03 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff04 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff06 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff07 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff08 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff09 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Diff12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiffTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AmountToPaid As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CreditForward As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amended As Boolean,  _
                    ByVal Original_F48030TypeOfIndustry As String,  _
                    ByVal Original_EFiled As Boolean,  _
                    ByVal Original_EfiledDate As Global.System.Nullable(Of Date)) As Integer
            If (EntityID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EntityID.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ChangeOfAddress.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ChangeOfAddress.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SameAsPostal,Boolean)
            If (F48030_C1_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(F48030_C1_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(F48030_C1_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(F48030_C1_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(F48030_C1_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(F48030_C1_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(F48030_C1_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(F48030_C1_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(F48030_C1_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(F48030_C1_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(F48030_C1_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(F48030_C1_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(F48030_C2_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(F48030_C2_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(F48030_C2_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(F48030_C2_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(F48030_C2_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(F48030_C2_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(F48030_C2_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(F48030_C2_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(F48030_C2_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(F48030_C2_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(F48030_C2_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(F48030_C3_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(F48030_C3_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(F48030_C3_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(F48030_C3_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(F48030_C3_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(F48030_C3_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(F48030_C3_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(F48030_C3_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(F48030_C3_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(F48030_C3_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(F48030_C4_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(F48030_C4_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(F48030_C4_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(F48030_C4_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(F48030_C4_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(F48030_C4_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(F48030_C4_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(F48030_C4_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(F48030_C4_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(F48030_C4_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(F48030_C5_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(F48030_C5_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(F48030_C5_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(F48030_C5_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(F48030_C5_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(F48030_C5_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(F48030_C5_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(F48030_C5_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(F48030_C5_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(F48030_C5_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(F48030_C5_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(F48030_C6_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(F48030_C6_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(F48030_C6_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(F48030_C6_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(F48030_C6_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(F48030_C6_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(F48030_C6_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(F48030_C6_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(F48030_C6_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(F48030_C6_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(F48030_C7_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(F48030_C7_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(F48030_C7_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(F48030_C7_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(F48030_C7_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(F48030_C7_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(F48030_C7_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(F48030_C7_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(F48030_C7_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(F48030_C7_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(TaxPaid01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(TaxPaid02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(TaxPaid03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(TaxPaid04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(TaxPaid05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(TaxPaid06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(TaxPaid07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(TaxPaid08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(TaxPaid09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(TaxPaid10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(TaxPaid11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(TaxPaid12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (TaxPaidTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(TaxPaidTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (TaxWith01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(TaxWith01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (TaxWith02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(TaxWith02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (TaxWith03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(TaxWith03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (TaxWith04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(TaxWith04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (TaxWith05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(TaxWith05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (TaxWith06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(TaxWith06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (TaxWith07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(TaxWith07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (TaxWith08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(TaxWith08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (TaxWith09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(TaxWith09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (TaxWith10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(TaxWith10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (TaxWith11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(TaxWith11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (TaxWith12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(TaxWith12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (TaxWithTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(TaxWithTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (TaxDep01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(TaxDep01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (TaxDep02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(TaxDep02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (TaxDep03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(TaxDep03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (TaxDep04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(TaxDep04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (TaxDep05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(TaxDep05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (TaxDep06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(TaxDep06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (TaxDep07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(TaxDep07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (TaxDep08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(TaxDep08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (TaxDep09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(TaxDep09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (TaxDep10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(TaxDep10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (TaxDep11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(TaxDep11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (TaxDep12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(TaxDep12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (TaxDepTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(TaxDepTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Diff01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Diff01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Diff02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Diff02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Diff03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Diff03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Diff04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Diff04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Diff05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Diff05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Diff06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Diff06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Diff07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Diff07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Diff08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Diff08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Diff09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Diff09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Diff10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Diff10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Diff11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Diff11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Diff12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Diff12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (DiffTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(DiffTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (AmountToPaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(AmountToPaid.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (CreditForward.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(CreditForward.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Amended,Boolean)
            If (F48030TypeOfIndustry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(F48030TypeOfIndustry,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(EFiled,Boolean)
            If (EfiledDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(EfiledDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_F48030ID,Integer)
            If (Original_EntityID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_EntityID.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_ChangeOfAddress.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_ChangeOfAddress.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_SameAsPostal,Boolean)
            If (Original_F48030_C1_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_F48030_C1_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_F48030_C1_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_F48030_C1_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_F48030_C1_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_F48030_C1_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_F48030_C1_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_F48030_C1_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_F48030_C1_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_F48030_C1_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_F48030_C1_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C1_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_F48030_C1_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_F48030_C2_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_F48030_C2_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_F48030_C2_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_F48030_C2_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_F48030_C2_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_F48030_C2_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_F48030_C2_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_F48030_C2_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_F48030_C2_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_F48030_C2_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C2_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_F48030_C2_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_F48030_C3_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_F48030_C3_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_F48030_C3_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_F48030_C3_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_F48030_C3_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_F48030_C3_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_F48030_C3_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_F48030_C3_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_F48030_C3_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C3_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_F48030_C3_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_F48030_C4_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_F48030_C4_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_F48030_C4_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_F48030_C4_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_F48030_C4_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_F48030_C4_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_F48030_C4_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_F48030_C4_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_F48030_C4_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C4_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_F48030_C4_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_F48030_C5_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_F48030_C5_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_F48030_C5_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_F48030_C5_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_F48030_C5_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_F48030_C5_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_F48030_C5_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_F48030_C5_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_F48030_C5_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_F48030_C5_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C5_Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_F48030_C5_Total.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_F48030_C6_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_F48030_C6_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_F48030_C6_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_F48030_C6_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_F48030_C6_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_F48030_C6_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_F48030_C6_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_F48030_C6_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_F48030_C6_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C6_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_F48030_C6_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_F48030_C7_L01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_F48030_C7_L02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_F48030_C7_L03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_F48030_C7_L04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_F48030_C7_L05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_F48030_C7_L06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_F48030_C7_L07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_F48030_C7_L08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_F48030_C7_L09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            End If
            If (Original_F48030_C7_L10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_F48030_C7_L10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_TaxPaid01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_TaxPaid02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_TaxPaid03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_TaxPaid04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_TaxPaid05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_TaxPaid06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_TaxPaid07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_TaxPaid08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_TaxPaid09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_TaxPaid10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_TaxPaid11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaid12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_TaxPaid12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxPaidTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_TaxPaidTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_TaxWith01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_TaxWith02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_TaxWith03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_TaxWith04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_TaxWith05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_TaxWith06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_TaxWith07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_TaxWith08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_TaxWith09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_TaxWith10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_TaxWith11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWith12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_TaxWith12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxWithTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_TaxWithTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_TaxDep01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_TaxDep02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_TaxDep03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_TaxDep04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_TaxDep05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_TaxDep06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_TaxDep07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_TaxDep08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_TaxDep09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_TaxDep10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_TaxDep11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDep12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_TaxDep12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxDepTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_TaxDepTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_Diff01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_Diff02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_Diff03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_Diff04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(Original_Diff05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(Original_Diff06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(Original_Diff07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(Original_Diff08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(Original_Diff09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(Original_Diff10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(Original_Diff11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = Global.System.DBNull.Value
            End If
            If (Original_Diff12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(Original_Diff12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = Global.System.DBNull.Value
            End If
            If (Original_DiffTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(Original_DiffTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = Global.System.DBNull.Value
            End If
            If (Original_AmountToPaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(Original_AmountToPaid.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditForward.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(Original_CreditForward.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(395).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(396).Value = CType(Original_Amended,Boolean)
            If (Original_F48030TypeOfIndustry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(Original_F48030TypeOfIndustry,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(399).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(400).Value = CType(Original_EFiled,Boolean)
            If (Original_EfiledDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(Original_EfiledDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = Global.System.DBNull.Value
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
