Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF48030TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Writes one tblF48030 row by setting all 134 InsertCommand parameters, indices 0 through
        ''' 133, by position, then running the command once. The positions must match the order of
        ''' the parameters in InsertCommand. Adding or removing a column shifts every index after
        ''' it. A value put in the wrong slot is stored in the wrong column with no error as long as
        ''' its type converts, which is easy to miss because almost every slot is Decimal. Every
        ''' index is assigned on every call, so no value from an earlier call is left on the
        ''' command. A parameter added to the command but not set here would keep whatever value it
        ''' last held. The DataObjectMethod attribute marks this as the default insert method for
        ''' design-time data binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal EntityID As Global.System.Nullable(Of Short), ByVal ChangeOfAddress As Global.System.Nullable(Of Integer), ByVal SameAsPostal As Boolean, ByVal F48030_C1_L01 As Global.System.Nullable(Of Decimal), ByVal F48030_C1_L02 As Global.System.Nullable(Of Decimal), ByVal F48030_C1_L03 As Global.System.Nullable(Of Decimal), ByVal F48030_C1_L04 As Global.System.Nullable(Of Decimal), ByVal F48030_C1_L05 As Global.System.Nullable(Of Decimal), ByVal F48030_C1_L06 As Global.System.Nullable(Of Decimal), ByVal F48030_C1_L07 As Global.System.Nullable(Of Decimal), ByVal F48030_C1_L08 As Global.System.Nullable(Of Decimal), ByVal F48030_C1_L09 As Global.System.Nullable(Of Decimal), ByVal F48030_C1_L10 As Global.System.Nullable(Of Decimal), ByVal F48030_C1_Total As Global.System.Nullable(Of Decimal), ByVal F48030_C2_L01 As Global.System.Nullable(Of Decimal), ByVal F48030_C2_L02 As Global.System.Nullable(Of Decimal), ByVal F48030_C2_L03 As Global.System.Nullable(Of Decimal), ByVal F48030_C2_L04 As Global.System.Nullable(Of Decimal), ByVal F48030_C2_L05 As Global.System.Nullable(Of Decimal), ByVal F48030_C2_L06 As Global.System.Nullable(Of Decimal), ByVal F48030_C2_L07 As Global.System.Nullable(Of Decimal), ByVal F48030_C2_L08 As Global.System.Nullable(Of Decimal), ByVal F48030_C2_L09 As Global.System.Nullable(Of Decimal), ByVal F48030_C2_L10 As Global.System.Nullable(Of Decimal), ByVal F48030_C2_Total As Global.System.Nullable(Of Decimal), ByVal F48030_C3_L01 As Global.System.Nullable(Of Decimal), ByVal F48030_C3_L02 As Global.System.Nullable(Of Decimal), ByVal F48030_C3_L03 As Global.System.Nullable(Of Decimal), ByVal F48030_C3_L04 As Global.System.Nullable(Of Decimal), ByVal F48030_C3_L05 As Global.System.Nullable(Of Decimal), ByVal F48030_C3_L06 As Global.System.Nullable(Of Decimal), ByVal F48030_C3_L07 As Global.System.Nullable(Of Decimal), ByVal F48030_C3_L08 As Global.System.Nullable(Of Decimal), ByVal F48030_C3_L09 As Global.System.Nullable(Of Decimal), ByVal F48030_C3_L10 As Global.System.Nullable(Of Decimal), ByVal F48030_C4_L01 As Global.System.Nullable(Of Decimal), ByVal F48030_C4_L02 As Global.System.Nullable(Of Decimal), ByVal F48030_C4_L03 As Global.System.Nullable(Of Decimal), ByVal F48030_C4_L04 As Global.System.Nullable(Of Decimal), ByVal F48030_C4_L05 As Global.System.Nullable(Of Decimal), ByVal F48030_C4_L06 As Global.System.Nullable(Of Decimal), ByVal F48030_C4_L07 As Global.System.Nullable(Of Decimal), ByVal F48030_C4_L08 As Global.System.Nullable(Of Decimal), ByVal F48030_C4_L09 As Global.System.Nullable(Of Decimal), ByVal F48030_C4_L10 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_L01 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_L02 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_L03 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_L04 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_L05 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_L06 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_L07 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_L08 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_L09 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_L10 As Global.System.Nullable(Of Decimal), ByVal F48030_C5_Total As Global.System.Nullable(Of Decimal), ByVal F48030_C6_L01 As Global.System.Nullable(Of Decimal), ByVal F48030_C6_L02 As Global.System.Nullable(Of Decimal), ByVal F48030_C6_L03 As Global.System.Nullable(Of Decimal), ByVal F48030_C6_L04 As Global.System.Nullable(Of Decimal), ByVal F48030_C6_L05 As Global.System.Nullable(Of Decimal), ByVal F48030_C6_L06 As Global.System.Nullable(Of Decimal), ByVal F48030_C6_L07 As Global.System.Nullable(Of Decimal), ByVal F48030_C6_L08 As Global.System.Nullable(Of Decimal), ByVal F48030_C6_L09 As Global.System.Nullable(Of Decimal), ByVal F48030_C6_L10 As Global.System.Nullable(Of Decimal), ByVal F48030_C7_L01 As Global.System.Nullable(Of Decimal), ByVal F48030_C7_L02 As Global.System.Nullable(Of Decimal), ByVal F48030_C7_L03 As Global.System.Nullable(Of Decimal), ByVal F48030_C7_L04 As Global.System.Nullable(Of Decimal), ByVal F48030_C7_L05 As Global.System.Nullable(Of Decimal), ByVal F48030_C7_L06 As Global.System.Nullable(Of Decimal), ByVal F48030_C7_L07 As Global.System.Nullable(Of Decimal), ByVal F48030_C7_L08 As Global.System.Nullable(Of Decimal), ByVal F48030_C7_L09 As Global.System.Nullable(Of Decimal), ByVal F48030_C7_L10 As Global.System.Nullable(Of Decimal), ByVal TaxPaid01 As Global.System.Nullable(Of Decimal), ByVal TaxPaid02 As Global.System.Nullable(Of Decimal), ByVal TaxPaid03 As Global.System.Nullable(Of Decimal), ByVal TaxPaid04 As Global.System.Nullable(Of Decimal), ByVal TaxPaid05 As Global.System.Nullable(Of Decimal), ByVal TaxPaid06 As Global.System.Nullable(Of Decimal), ByVal TaxPaid07 As Global.System.Nullable(Of Decimal), ByVal TaxPaid08 As Global.System.Nullable(Of Decimal), ByVal TaxPaid09 As Global.System.Nullable(Of Decimal), ByVal TaxPaid10 As Global.System.Nullable(Of Decimal), ByVal TaxPaid11 As Global.System.Nullable(Of Decimal), ByVal TaxPaid12 As Global.System.Nullable(Of Decimal), ByVal TaxPaidTotal As Global.System.Nullable(Of Decimal), ByVal TaxWith01 As Global.System.Nullable(Of Decimal), ByVal TaxWith02 As Global.System.Nullable(Of Decimal), ByVal TaxWith03 As Global.System.Nullable(Of Decimal), ByVal TaxWith04 As Global.System.Nullable(Of Decimal), ByVal TaxWith05 As Global.System.Nullable(Of Decimal), ByVal TaxWith06 As Global.System.Nullable(Of Decimal), ByVal TaxWith07 As Global.System.Nullable(Of Decimal), ByVal TaxWith08 As Global.System.Nullable(Of Decimal), ByVal TaxWith09 As Global.System.Nullable(Of Decimal), ByVal TaxWith10 As Global.System.Nullable(Of Decimal), ByVal TaxWith11 As Global.System.Nullable(Of Decimal), ByVal TaxWith12 As Global.System.Nullable(Of Decimal), ByVal TaxWithTotal As Global.System.Nullable(Of Decimal), ByVal TaxDep01 As Global.System.Nullable(Of Decimal), ByVal TaxDep02 As Global.System.Nullable(Of Decimal), ByVal TaxDep03 As Global.System.Nullable(Of Decimal), ByVal TaxDep04 As Global.System.Nullable(Of Decimal), ByVal TaxDep05 As Global.System.Nullable(Of Decimal), ByVal TaxDep06 As Global.System.Nullable(Of Decimal), ByVal TaxDep07 As Global.System.Nullable(Of Decimal), ByVal TaxDep08 As Global.System.Nullable(Of Decimal), ByVal TaxDep09 As Global.System.Nullable(Of Decimal), ByVal TaxDep10 As Global.System.Nullable(Of Decimal), ByVal TaxDep11 As Global.System.Nullable(Of Decimal), ByVal TaxDep12 As Global.System.Nullable(Of Decimal), ByVal TaxDepTotal As Global.System.Nullable(Of Decimal), ByVal Diff01 As Global.System.Nullable(Of Decimal), ByVal Diff02 As Global.System.Nullable(Of Decimal), ByVal Diff03 As Global.System.Nullable(Of Decimal), ByVal Diff04 As Global.System.Nullable(Of Decimal), ByVal Diff05 As Global.System.Nullable(Of Decimal), ByVal Diff06 As Global.System.Nullable(Of Decimal), ByVal Diff07 As Global.System.Nullable(Of Decimal), ByVal Diff08 As Global.System.Nullable(Of Decimal), ByVal Diff09 As Global.System.Nullable(Of Decimal), ByVal Diff10 As Global.System.Nullable(Of Decimal), ByVal Diff11 As Global.System.Nullable(Of Decimal), ByVal Diff12 As Global.System.Nullable(Of Decimal), ByVal DiffTotal As Global.System.Nullable(Of Decimal), ByVal AmountToPaid As Global.System.Nullable(Of Decimal), ByVal CreditForward As Global.System.Nullable(Of Decimal), ByVal Amended As Boolean, ByVal F48030TypeOfIndustry As String, ByVal EFiled As Boolean, ByVal EfiledDate As Global.System.Nullable(Of Date)) As Integer
            ' EntityID goes in at index 0 as a Short, and Nothing stores NULL. Nothing here checks
            ' the value against other tables. Any error the database raises for it comes back as
            ' an exception from ExecuteNonQuery, after the connection handling below has run.
            If (EntityID.HasValue = true) Then
                ' EntityID.Value is read only after HasValue is True, so an empty Nullable never
                ' raises here. This is also the first use of the Parameters indexer. If
                ' InsertCommand held fewer parameters than any index used below, that assignment
                ' would throw, and because it comes before Open, the connection would be left
                ' untouched.
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EntityID.Value,Short)
            Else
                ' Assigning DBNull.Value checks nothing by itself. If the table refuses NULL for
                ' this column, the insert fails only later, when ExecuteNonQuery runs.
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' ChangeOfAddress is an Integer at index 1, not a Boolean like SameAsPostal, so it can
            ' also be NULL. Nothing stores NULL.
            If (ChangeOfAddress.HasValue = true) Then
                ' Any Integer, including 0 and negative numbers, goes to index 1 as it is, because
                ' no range test comes before the assignment.
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ChangeOfAddress.Value,Integer)
            Else
                ' Passing Nothing and passing 0 store different values, NULL and 0, so code that
                ' reads this column later must handle both cases.
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' SameAsPostal is a plain Boolean, so it is always written as True or False and can
            ' never be stored as NULL. The CType leaves the value unchanged.
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(SameAsPostal,Boolean)
            ' Each section line goes in as its own Decimal. Nothing is sent as DBNull.Value, which
            ' stores SQL NULL, because ADO.NET treats a parameter whose Value is Nothing as having
            ' no value at all rather than as NULL. NULL and zero therefore stay different: passing
            ' 0 stores 0, and passing Nothing stores NULL. C1 takes indices 3 to 12, and its total
            ' takes 13.
            If (F48030_C1_L01.HasValue = true) Then
                ' C1_L01 sits at 3 because EntityID, ChangeOfAddress and SameAsPostal fill 0, 1
                ' and 2. Within C1, line k goes to index 2 + k, so L01 is 3 and L10 is 12.
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(F48030_C1_L01.Value,Decimal)
            Else
                ' The Else branch never puts 0 in place of an empty line. The column holds NULL,
                ' and whatever reads it decides what an empty line means.
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            ' Every block below has this shape: test HasValue, then write either the unwrapped
            ' Decimal or DBNull.Value to one fixed index. Only the argument and the index change
            ' from block to block, so editing a block means checking both of them together.
            If (F48030_C1_L02.HasValue = true) Then
                ' C1_L02 goes to 4, which is 2 + 2 under the C1 rule.
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(F48030_C1_L02.Value,Decimal)
            Else
                ' Leaving C1_L02 empty does not move C1_L03 or any later value. Slots are fixed,
                ' so a gap is stored as NULL in its own column, and index 5 still receives C1_L03.
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' Writing "= true" gives the same test as HasValue alone; the Nullable is never
            ' unwrapped before this check passes.
            If (F48030_C1_L03.HasValue = true) Then
                ' C1_L03 goes to 5, which is 2 + 3.
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(F48030_C1_L03.Value,Decimal)
            Else
                ' Only index 5 gets NULL here; the neighbouring slots 4 and 6 are decided by their
                ' own arguments.
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L04.HasValue = true) Then
                ' C1_L04 goes to 6. A negative amount such as -120.50 is written unchanged,
                ' because no sign or range test is made on any section line.
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(F48030_C1_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L05.HasValue = true) Then
                ' C1_L05 goes to 7, in the middle of the C1 run from 3 to 12.
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(F48030_C1_L05.Value,Decimal)
            Else
                ' An empty C1_L05 with a value in C1_L06 stores NULL at 7 and that value at 8; the
                ' order of slots never depends on which arguments are present.
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L06.HasValue = true) Then
                ' C1_L06 goes to 8, which is 2 + 6.
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(F48030_C1_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L07.HasValue = true) Then
                ' C1_L07 goes to 9, which is 2 + 7.
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(F48030_C1_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L08.HasValue = true) Then
                ' C1_L08 goes to 10. Swapping its index with C1_L09's would store each value in
                ' the other's column with no error, since both slots take a Decimal.
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(F48030_C1_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L09.HasValue = true) Then
                ' C1_L09 goes to 11, which is 2 + 9.
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(F48030_C1_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_L10.HasValue = true) Then
                ' C1_L10 at 12 ends the C1 lines. The next slot, 13, holds the C1 total, not a C2
                ' line.
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(F48030_C1_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (F48030_C1_Total.HasValue = true) Then
                ' With L01 to L10 each at 10.00 and a total of 95.00 passed in, 95.00 is what gets
                ' written, because the ten line values are never added up here.
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(F48030_C1_Total.Value,Decimal)
            Else
                ' A missing C1 total is written as NULL even when all ten C1 lines carry values,
                ' since the total is never filled in from them.
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            ' C2 takes indices 14 to 23, directly after the C1 total at 13.
            If (F48030_C2_L01.HasValue = true) Then
                ' For C2, line k goes to 13 + k. That is eleven above the C1 rule because the ten
                ' C1 lines and the C1 total come first, so L01 is 14 and L10 is 23.
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(F48030_C2_L01.Value,Decimal)
            Else
                ' An empty C2_L01 puts NULL at 14 only. C1's total at 13 and C2_L02 at 15 are
                ' unaffected.
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L02.HasValue = true) Then
                ' C2_L02 goes to 15, which is 13 + 2.
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(F48030_C2_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L03.HasValue = true) Then
                ' C2_L03 goes to 16, which is 13 + 3.
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(F48030_C2_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L04.HasValue = true) Then
                ' C2_L04 goes to 17, which is 13 + 4. If this index were mistyped as 18, C2_L05's
                ' block below would overwrite it, and slot 17 would get no new value on this call.
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(F48030_C2_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L05.HasValue = true) Then
                ' C2_L05 goes to 18, which is 13 + 5.
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(F48030_C2_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L06.HasValue = true) Then
                ' C2_L06 goes to 19, which is 13 + 6.
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(F48030_C2_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L07.HasValue = true) Then
                ' C2_L07 goes to 20, which is 13 + 7.
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(F48030_C2_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L08.HasValue = true) Then
                ' C2_L08 goes to 21, which is 13 + 8.
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(F48030_C2_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L09.HasValue = true) Then
                ' C2_L09 goes to 22, which is 13 + 9.
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(F48030_C2_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (F48030_C2_L10.HasValue = true) Then
                ' C2_L10 at 23 is the last C2 line, and the C2 total takes 24 right after it.
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(F48030_C2_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            ' The C2 total at index 24 is stored as given, with no check against its ten lines.
            If (F48030_C2_Total.HasValue = true) Then
                ' Index 24 is 13 + 11, one slot past C2_L10, the same place relative to its lines
                ' that the C1 total has.
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(F48030_C2_Total.Value,Decimal)
            Else
                ' An empty C2 total is written as NULL, however many C2 lines were given.
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            ' C3 has no total parameter, unlike C1, C2 and C5. Its ten lines take indices 25 to
            ' 34, and C4 starts right after at 35. C4, C6 and C7 have no total either, so this
            ' method stores no total for them.
            If (F48030_C3_L01.HasValue = true) Then
                ' For C3, line k goes to 24 + k, so L01 is 25 and L10 is 34.
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(F48030_C3_L01.Value,Decimal)
            Else
                ' A missing C3_L01 is NULL at 25. C3 has no total slot that could hold a value in
                ' its place.
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L02.HasValue = true) Then
                ' C3_L02 goes to 26, which is 24 + 2.
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(F48030_C3_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L03.HasValue = true) Then
                ' C3_L03 goes to 27, which is 24 + 3.
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(F48030_C3_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L04.HasValue = true) Then
                ' C3_L04 goes to 28, which is 24 + 4.
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(F48030_C3_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L05.HasValue = true) Then
                ' C3_L05 goes to 29, which is 24 + 5.
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(F48030_C3_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L06.HasValue = true) Then
                ' C3_L06 goes to 30, which is 24 + 6.
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(F48030_C3_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L07.HasValue = true) Then
                ' C3_L07 goes to 31, which is 24 + 7.
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(F48030_C3_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L08.HasValue = true) Then
                ' C3_L08 goes to 32, which is 24 + 8.
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(F48030_C3_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L09.HasValue = true) Then
                ' C3_L09 goes to 33, which is 24 + 9.
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(F48030_C3_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (F48030_C3_L10.HasValue = true) Then
                ' C3_L10 at 34 is the last C3 slot. With no C3 total, C4_L01 takes 35 directly.
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(F48030_C3_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            ' C4 takes indices 35 to 44, with no total between it and C5.
            If (F48030_C4_L01.HasValue = true) Then
                ' For C4, line k goes to 34 + k, so L01 is 35 and L10 is 44.
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(F48030_C4_L01.Value,Decimal)
            Else
                ' Only slot 35 turns NULL when C4_L01 is empty. The C4 run still covers 35 to 44
                ' in full.
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L02.HasValue = true) Then
                ' C4_L02 goes to 36, which is 34 + 2.
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(F48030_C4_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L03.HasValue = true) Then
                ' C4_L03 goes to 37, which is 34 + 3.
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(F48030_C4_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L04.HasValue = true) Then
                ' C4_L04 goes to 38, which is 34 + 4.
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(F48030_C4_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L05.HasValue = true) Then
                ' C4_L05 goes to 39, which is 34 + 5.
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(F48030_C4_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L06.HasValue = true) Then
                ' C4_L06 goes to 40, which is 34 + 6.
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(F48030_C4_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L07.HasValue = true) Then
                ' C4_L07 goes to 41, which is 34 + 7.
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(F48030_C4_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L08.HasValue = true) Then
                ' C4_L08 goes to 42, which is 34 + 8.
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(F48030_C4_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L09.HasValue = true) Then
                ' C4_L09 goes to 43, which is 34 + 9.
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(F48030_C4_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (F48030_C4_L10.HasValue = true) Then
                ' C4_L10 at 44 ends C4, and 45 belongs to C5_L01.
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(F48030_C4_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            ' C5 starts at 45. C1 and C2 take eleven slots each with their totals (3 to 24), and
            ' C3 and C4 take ten each (25 to 44). So C5_L01 is 3 + 11 + 11 + 10 + 10 = 45, and
            ' C5_Total lands at 55.
            If (F48030_C5_L01.HasValue = true) Then
                ' Under the C5 rule, line k goes to 44 + k, so L06 is 50 and L10 is 54.
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(F48030_C5_L01.Value,Decimal)
            Else
                ' An empty C5_L01 leaves NULL at 45. The C5 total passed in at 55 is still written
                ' as it came.
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L02.HasValue = true) Then
                ' C5_L02 goes to 46, which is 44 + 2.
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(F48030_C5_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L03.HasValue = true) Then
                ' C5_L03 goes to 47, which is 44 + 3.
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(F48030_C5_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L04.HasValue = true) Then
                ' C5_L04 goes to 48, which is 44 + 4.
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(F48030_C5_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L05.HasValue = true) Then
                ' C5_L05 goes to 49, which is 44 + 5.
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(F48030_C5_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L06.HasValue = true) Then
                ' C5_L06 goes to 50, which is 44 + 6.
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(F48030_C5_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L07.HasValue = true) Then
                ' C5_L07 goes to 51, which is 44 + 7.
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(F48030_C5_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L08.HasValue = true) Then
                ' C5_L08 goes to 52, which is 44 + 8.
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(F48030_C5_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L09.HasValue = true) Then
                ' C5_L09 goes to 53, which is 44 + 9.
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(F48030_C5_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (F48030_C5_L10.HasValue = true) Then
                ' C5_L10 at 54 is the last C5 line before its total.
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(F48030_C5_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            ' The C5 total at index 55 is stored as given, with no check against its ten lines.
            If (F48030_C5_Total.HasValue = true) Then
                ' Index 55 is 44 + 11, one past C5_L10, which matches how C1 and C2 place their
                ' totals after their tenth line.
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(F48030_C5_Total.Value,Decimal)
            Else
                ' An empty C5 total is written as NULL even if every C5 line has a value.
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            ' C6 takes indices 56 to 65, directly after the C5 total, and has no total of its own.
            If (F48030_C6_L01.HasValue = true) Then
                ' For C6, line k goes to 55 + k, so L01 is 56 and L10 is 65.
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(F48030_C6_L01.Value,Decimal)
            Else
                ' A missing C6_L01 is NULL at 56 only; the C5 total at 55 is set by its own block
                ' above.
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L02.HasValue = true) Then
                ' C6_L02 goes to 57, which is 55 + 2.
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(F48030_C6_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L03.HasValue = true) Then
                ' C6_L03 goes to 58, which is 55 + 3.
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(F48030_C6_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L04.HasValue = true) Then
                ' C6_L04 goes to 59, which is 55 + 4.
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(F48030_C6_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L05.HasValue = true) Then
                ' C6_L05 goes to 60, which is 55 + 5.
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(F48030_C6_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L06.HasValue = true) Then
                ' C6_L06 goes to 61, which is 55 + 6.
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(F48030_C6_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L07.HasValue = true) Then
                ' C6_L07 goes to 62, which is 55 + 7.
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(F48030_C6_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L08.HasValue = true) Then
                ' C6_L08 goes to 63, which is 55 + 8.
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(F48030_C6_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L09.HasValue = true) Then
                ' C6_L09 goes to 64, which is 55 + 9.
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(F48030_C6_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (F48030_C6_L10.HasValue = true) Then
                ' C6_L10 at 65 is the last C6 slot, and C7_L01 follows at 66.
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(F48030_C6_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            ' C7 takes indices 66 to 75, the last section slots. TaxPaid01 follows directly at 76.
            If (F48030_C7_L01.HasValue = true) Then
                ' For C7, line k goes to 65 + k, so L01 is 66 and L10 is 75.
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(F48030_C7_L01.Value,Decimal)
            Else
                ' An empty C7_L01 is NULL at 66. Like C3, C4 and C6, C7 has no total slot in this
                ' command.
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L02.HasValue = true) Then
                ' C7_L02 goes to 67, which is 65 + 2.
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(F48030_C7_L02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L03.HasValue = true) Then
                ' C7_L03 goes to 68, which is 65 + 3.
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(F48030_C7_L03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L04.HasValue = true) Then
                ' C7_L04 goes to 69, which is 65 + 4.
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(F48030_C7_L04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L05.HasValue = true) Then
                ' C7_L05 goes to 70, which is 65 + 5.
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(F48030_C7_L05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L06.HasValue = true) Then
                ' C7_L06 goes to 71, which is 65 + 6.
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(F48030_C7_L06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L07.HasValue = true) Then
                ' C7_L07 goes to 72, which is 65 + 7.
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(F48030_C7_L07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L08.HasValue = true) Then
                ' C7_L08 goes to 73, which is 65 + 8.
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(F48030_C7_L08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L09.HasValue = true) Then
                ' C7_L09 goes to 74, which is 65 + 9.
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(F48030_C7_L09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (F48030_C7_L10.HasValue = true) Then
                ' C7_L10 at 75 ends the section lines. The seven sections use 73 slots, 3 through
                ' 75: three with totals at eleven slots each and four without at ten each.
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(F48030_C7_L10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            ' Each of the four monthly groups holds twelve months followed by its total, thirteen
            ' slots per group: TaxPaid 76 to 88, TaxWith 89 to 101, TaxDep 102 to 114 and Diff 115
            ' to 127. For example, TaxDep07 is 76 + 2 × 13 + 6 = 108. Moving any group means
            ' shifting all thirteen of its indices together.
            If (TaxPaid01.HasValue = true) Then
                ' TaxPaid month n goes to 75 + n, so TaxPaid01 is 76 and TaxPaid12 is 87.
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(TaxPaid01.Value,Decimal)
            Else
                ' A missing month stores NULL at its own slot, so a year with only the first six
                ' months given stores values at 76 to 81 and NULL at 82 to 87.
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid02.HasValue = true) Then
                ' TaxPaid02 goes to 77, which is 75 + 2.
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(TaxPaid02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid03.HasValue = true) Then
                ' TaxPaid03 goes to 78, which is 75 + 3.
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(TaxPaid03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid04.HasValue = true) Then
                ' TaxPaid04 goes to 79, which is 75 + 4.
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(TaxPaid04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid05.HasValue = true) Then
                ' TaxPaid05 goes to 80, which is 75 + 5.
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(TaxPaid05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid06.HasValue = true) Then
                ' TaxPaid06 goes to 81, which is 75 + 6.
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(TaxPaid06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid07.HasValue = true) Then
                ' TaxPaid07 goes to 82, which is 75 + 7.
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(TaxPaid07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid08.HasValue = true) Then
                ' TaxPaid08 goes to 83, which is 75 + 8.
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(TaxPaid08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid09.HasValue = true) Then
                ' TaxPaid09 goes to 84, which is 75 + 9.
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(TaxPaid09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid10.HasValue = true) Then
                ' TaxPaid10 goes to 85, which is 75 + 10.
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(TaxPaid10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid11.HasValue = true) Then
                ' TaxPaid11 goes to 86, which is 75 + 11.
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(TaxPaid11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (TaxPaid12.HasValue = true) Then
                ' TaxPaid12 at 87 is the last TaxPaid month, and the group total takes 88.
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(TaxPaid12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            ' TaxPaidTotal is stored exactly as passed. Nothing here adds the twelve monthly
            ' values or checks them against it, so a caller that changes a month must supply the
            ' matching total as well.
            If (TaxPaidTotal.HasValue = true) Then
                ' Index 88 is 75 + 13, the slot after TaxPaid12. Months of 100.00 each with a
                ' total of 1000.00 passed in store 1000.00, not 1200.00.
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(TaxPaidTotal.Value,Decimal)
            Else
                ' An empty TaxPaidTotal is written as NULL even when all twelve months were
                ' passed.
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            ' TaxWith01 is at 89, thirteen slots after TaxPaid01, because TaxPaidTotal sits
            ' between the groups.
            If (TaxWith01.HasValue = true) Then
                ' TaxWith month n goes to 88 + n, so TaxWith06 is 94 and TaxWith12 is 100.
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(TaxWith01.Value,Decimal)
            Else
                ' Only slot 89 becomes NULL for an empty TaxWith01; TaxPaidTotal at 88 comes from
                ' its own argument.
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (TaxWith02.HasValue = true) Then
                ' TaxWith02 goes to 90, which is 88 + 2.
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(TaxWith02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (TaxWith03.HasValue = true) Then
                ' TaxWith03 goes to 91, which is 88 + 3.
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(TaxWith03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (TaxWith04.HasValue = true) Then
                ' TaxWith04 goes to 92, which is 88 + 4.
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(TaxWith04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (TaxWith05.HasValue = true) Then
                ' TaxWith05 goes to 93, which is 88 + 5.
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(TaxWith05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (TaxWith06.HasValue = true) Then
                ' TaxWith06 goes to 94, which is 88 + 6.
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(TaxWith06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (TaxWith07.HasValue = true) Then
                ' TaxWith07 goes to 95, which is 88 + 7.
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(TaxWith07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (TaxWith08.HasValue = true) Then
                ' TaxWith08 goes to 96, which is 88 + 8.
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(TaxWith08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (TaxWith09.HasValue = true) Then
                ' TaxWith09 goes to 97, which is 88 + 9.
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(TaxWith09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (TaxWith10.HasValue = true) Then
                ' TaxWith10 goes to 98, which is 88 + 10.
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(TaxWith10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (TaxWith11.HasValue = true) Then
                ' TaxWith11 goes to 99, which is 88 + 11.
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(TaxWith11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (TaxWith12.HasValue = true) Then
                ' TaxWith12 at 100 is the last withheld month before the total.
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(TaxWith12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            ' TaxWithTotal at index 101 is stored as passed and is not recomputed from the twelve
            ' withheld months.
            If (TaxWithTotal.HasValue = true) Then
                ' Index 101 is 88 + 13, the same offset from its group start that TaxPaidTotal
                ' has.
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(TaxWithTotal.Value,Decimal)
            Else
                ' An empty TaxWithTotal is NULL whatever the twelve TaxWith months hold.
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            ' TaxDep01 is at 102, thirteen slots after TaxWith01.
            If (TaxDep01.HasValue = true) Then
                ' TaxDep month n goes to 101 + n, so TaxDep01 is 102 and TaxDep12 is 113.
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(TaxDep01.Value,Decimal)
            Else
                ' A missing TaxDep01 is NULL at 102 and nowhere else.
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (TaxDep02.HasValue = true) Then
                ' TaxDep02 goes to 103, which is 101 + 2.
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(TaxDep02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (TaxDep03.HasValue = true) Then
                ' TaxDep03 goes to 104, which is 101 + 3.
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(TaxDep03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (TaxDep04.HasValue = true) Then
                ' TaxDep04 goes to 105, which is 101 + 4.
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(TaxDep04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (TaxDep05.HasValue = true) Then
                ' TaxDep05 goes to 106, which is 101 + 5.
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(TaxDep05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (TaxDep06.HasValue = true) Then
                ' TaxDep06 goes to 107, which is 101 + 6.
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(TaxDep06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (TaxDep07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(TaxDep07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (TaxDep08.HasValue = true) Then
                ' TaxDep08 goes to 109, which is 101 + 8.
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(TaxDep08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (TaxDep09.HasValue = true) Then
                ' TaxDep09 goes to 110, which is 101 + 9.
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(TaxDep09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (TaxDep10.HasValue = true) Then
                ' TaxDep10 goes to 111, which is 101 + 10.
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(TaxDep10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (TaxDep11.HasValue = true) Then
                ' TaxDep11 goes to 112, which is 101 + 11.
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(TaxDep11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (TaxDep12.HasValue = true) Then
                ' TaxDep12 at 113 is the last deposited month.
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(TaxDep12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            ' TaxDepTotal at index 114 is stored as passed and is not recomputed from the twelve
            ' deposited months.
            If (TaxDepTotal.HasValue = true) Then
                ' Index 114 is 101 + 13, the last TaxDep slot.
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(TaxDepTotal.Value,Decimal)
            Else
                ' An empty TaxDepTotal is written as NULL, with no fallback to a sum of the
                ' months.
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            ' The Diff values are stored as passed, not worked out here from the paid, withheld or
            ' deposited amounts. Keeping them consistent with those groups is the caller's job.
            If (Diff01.HasValue = true) Then
                ' Diff month n goes to 114 + n, so Diff01 is 115 and Diff12 is 126.
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(Diff01.Value,Decimal)
            Else
                ' A missing Diff01 stores NULL at 115 even if TaxPaid01 and TaxDep01 both have
                ' values, because no difference is computed here.
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Diff02.HasValue = true) Then
                ' Diff02 goes to 116, which is 114 + 2.
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(Diff02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Diff03.HasValue = true) Then
                ' Diff03 goes to 117, which is 114 + 3.
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(Diff03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Diff04.HasValue = true) Then
                ' Diff04 goes to 118, which is 114 + 4.
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(Diff04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Diff05.HasValue = true) Then
                ' Diff05 goes to 119, which is 114 + 5.
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(Diff05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Diff06.HasValue = true) Then
                ' Diff06 goes to 120, which is 114 + 6.
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(Diff06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Diff07.HasValue = true) Then
                ' Diff07 goes to 121, which is 114 + 7. A negative difference such as -35.00 is
                ' written as it is.
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(Diff07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Diff08.HasValue = true) Then
                ' Diff08 goes to 122, which is 114 + 8.
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(Diff08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Diff09.HasValue = true) Then
                ' Diff09 goes to 123, which is 114 + 9.
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(Diff09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Diff10.HasValue = true) Then
                ' Diff10 goes to 124, which is 114 + 10.
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(Diff10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Diff11.HasValue = true) Then
                ' Diff11 goes to 125, which is 114 + 11.
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(Diff11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Diff12.HasValue = true) Then
                ' Diff12 at 126 is the last monthly difference.
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(Diff12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            ' DiffTotal at index 127 is stored as passed and is not recomputed from the twelve
            ' monthly differences.
            If (DiffTotal.HasValue = true) Then
                ' Index 127 is 114 + 13 and ends the four monthly groups, which fill 52 slots from
                ' 76 to 127. AmountToPaid takes 128 next.
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(DiffTotal.Value,Decimal)
            Else
                ' An empty DiffTotal is NULL even when all twelve Diff months are present.
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            ' AmountToPaid, at index 128, is taken as passed, and Nothing stores NULL. Nothing
            ' here relates it to DiffTotal or to any other amount.
            If (AmountToPaid.HasValue = true) Then
                ' A negative AmountToPaid, for example -40.00, is written as -40.00, since no sign
                ' test is made.
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(AmountToPaid.Value,Decimal)
            Else
                ' An empty AmountToPaid is written as NULL, not as 0.
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            ' CreditForward, at index 129, is taken as passed like the other amounts. Nothing
            ' stores NULL, and zero stores zero.
            If (CreditForward.HasValue = true) Then
                ' CreditForward at 129 is the last Decimal slot. After it, 130 holds the Amended
                ' flag and 131 the industry text.
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(CreditForward.Value,Decimal)
            Else
                ' An empty CreditForward is NULL at 129; a value of 0.00 takes the other branch
                ' and is stored as 0.00.
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            ' Amended at index 130 is a plain Boolean, so it is always True or False and never
            ' NULL.
            Me.Adapter.InsertCommand.Parameters(130).Value = CType(Amended,Boolean)
            ' Only Nothing becomes NULL. An empty string is sent as an empty string, so "" and
            ' NULL stay distinct in the table for this column.
            If (F48030TypeOfIndustry Is Nothing) Then
                ' Only Nothing takes this branch. A string of spaces is not treated as empty and
                ' is sent as text.
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                ' No trimming or length test is done here, so a value longer than the column
                ' allows is only caught, if at all, when ExecuteNonQuery runs.
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(F48030TypeOfIndustry,String)
            End If
            ' EFiled at index 132 is a plain Boolean, so it is always True or False and never
            ' NULL, even when no filing date is given.
            Me.Adapter.InsertCommand.Parameters(132).Value = CType(EFiled,Boolean)
            ' EfiledDate is written independently of EFiled. This method compares neither, so a
            ' date can be stored with EFiled False, and EFiled True can be stored with a NULL
            ' date.
            If (EfiledDate.HasValue = true) Then
                ' The whole Date is assigned, including any time of day, so a value of 14:30 on
                ' the filing day is passed with its time part.
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(EfiledDate.Value,Date)
            Else
                ' Because the argument is Nullable(Of Date), Nothing arrives with HasValue False
                ' and is stored as NULL, not as the default Date value. This is the last
                ' assignment, so slots 0 to 133 are all set before the connection is looked at.
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            ' The state is read before any Open call so that Finally can tell whether this method
            ' or the caller opened the connection. Reading it after Open would always see Open,
            ' and the connection would never be closed here.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' The test looks only at the Open flag of State. A connection that is already open is
            ' reused as it is and not opened a second time, which would throw.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Opening here lets the method be called with a closed connection. If Open fails,
                ' it throws before the Try is entered, so Finally does not run and there is
                ' nothing to close.
                Me.Adapter.InsertCommand.Connection.Open
            End If
            ' Only the execute step is inside Try. The 134 assignments and the optional Open come
            ' earlier, so a failing parameter index throws before the connection has been touched.
            Try 
                ' The count that ExecuteNonQuery reports is handed back unchanged, and this method
                ' does not check it.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                ' A Return inside Try still runs Finally before control reaches the caller, so any
                ' Close happens after the count has been saved in returnValue.
                Return returnValue
            Finally
                ' Only a connection that was Closed on entry is closed again. One the caller had
                ' already opened, for example to run several commands on it, stays open. Because
                ' this runs in Finally, the connection is closed even when ExecuteNonQuery throws,
                ' and the exception still reaches the caller.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' When the entry state was anything but Closed, the connection is left as this
                    ' method found it, so closing it stays the job of whoever opened it.
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
