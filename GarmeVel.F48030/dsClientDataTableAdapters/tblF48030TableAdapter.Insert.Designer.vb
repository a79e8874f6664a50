Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF48030TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal F48030TypeOfIndustry As String,  _
                    ByVal EFiled As Boolean,  _
                    ByVal EfiledDate As Global.System.Nullable(Of Date),  _
                    ByVal ChangeOfAddress As Global.System.Nullable(Of Integer),  _
                    ByVal Amended As Boolean,  _
                    ByVal AmendedDate As String,  _
                    ByVal F48030_C1_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C2_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C3_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C4_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C5_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C6_L11 As Global.System.Nullable(Of Decimal),  _
                    ByVal F48030_C7_L11 As Global.System.Nullable(Of Decimal)) As Integer
            If (EntityID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(SameAsPostal,Boolean)
            If (F48030_C1_L01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(F48030_C1_L01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(F48030_C1_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(F48030_C1_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(F48030_C1_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(F48030_C1_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(F48030_C1_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(F48030_C1_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(F48030_C1_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(F48030_C1_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(F48030_C1_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(F48030_C1_Total.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(F48030_C2_L01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(F48030_C2_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(F48030_C2_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(F48030_C2_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(F48030_C2_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(F48030_C2_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(F48030_C2_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(F48030_C2_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(F48030_C2_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(F48030_C2_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(F48030_C2_Total.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(F48030_C3_L01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(F48030_C3_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(F48030_C3_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(F48030_C3_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(F48030_C3_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(F48030_C3_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(F48030_C3_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(F48030_C3_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(F48030_C3_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(F48030_C3_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(F48030_C4_L01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(F48030_C4_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(F48030_C4_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(F48030_C4_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(F48030_C4_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(F48030_C4_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(F48030_C4_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(F48030_C4_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(F48030_C4_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(F48030_C4_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(F48030_C5_L01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(F48030_C5_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(F48030_C5_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(F48030_C5_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(F48030_C5_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(F48030_C5_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(F48030_C5_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(F48030_C5_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(F48030_C5_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(F48030_C5_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(F48030_C5_Total.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(F48030_C6_L01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(F48030_C6_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(F48030_C6_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(F48030_C6_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(F48030_C6_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(F48030_C6_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(F48030_C6_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(F48030_C6_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(F48030_C6_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(F48030_C6_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(F48030_C7_L01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(F48030_C7_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(F48030_C7_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(F48030_C7_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(F48030_C7_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(F48030_C7_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(F48030_C7_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(F48030_C7_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(F48030_C7_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(F48030_C7_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(TaxPaid01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(TaxPaid02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(TaxPaid03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(TaxPaid04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(TaxPaid05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(TaxPaid06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(TaxPaid07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(TaxPaid08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(TaxPaid09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(TaxPaid10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(TaxPaid11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(TaxPaid12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (TaxPaidTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(TaxPaidTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (TaxWith01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(TaxWith01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (TaxWith02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(TaxWith02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (TaxWith03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(TaxWith03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (TaxWith04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(TaxWith04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (TaxWith05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(TaxWith05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (TaxWith06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(TaxWith06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (TaxWith07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(TaxWith07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (TaxWith08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(TaxWith08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (TaxWith09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(TaxWith09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (TaxWith10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(TaxWith10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (TaxWith11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(TaxWith11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (TaxWith12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(TaxWith12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (TaxWithTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(TaxWithTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (TaxDep01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(TaxDep01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (TaxDep02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(TaxDep02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (TaxDep03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(TaxDep03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (TaxDep04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(TaxDep04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (TaxDep05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(TaxDep05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (TaxDep06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(TaxDep06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (TaxDep07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(TaxDep07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (TaxDep08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(TaxDep08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (TaxDep09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(TaxDep09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (TaxDep10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(TaxDep10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (TaxDep11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(TaxDep11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (TaxDep12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(TaxDep12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (TaxDepTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(TaxDepTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Diff01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(Diff01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Diff02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(Diff02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Diff03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(Diff03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Diff04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(Diff04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Diff05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(Diff05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Diff06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(Diff06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Diff07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(Diff07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Diff08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(Diff08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Diff09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(Diff09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Diff10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(Diff10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Diff11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(Diff11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Diff12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(Diff12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (DiffTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(DiffTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (AmountToPaid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(AmountToPaid.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (CreditForward.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(CreditForward.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (F48030TypeOfIndustry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(F48030TypeOfIndustry,String)
            End If
            Me.Adapter.InsertCommand.Parameters(130).Value = CType(EFiled,Boolean)
            If (EfiledDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(EfiledDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (ChangeOfAddress.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(ChangeOfAddress.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(133).Value = CType(Amended,Boolean)
            If (AmendedDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(AmendedDate,String)
            End If
            If (F48030_C1_L11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(F48030_C1_L11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(F48030_C2_L11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(F48030_C3_L11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(F48030_C4_L11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(F48030_C5_L11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(F48030_C6_L11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(F48030_C7_L11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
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
