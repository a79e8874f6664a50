Partial Public Class frm48030_rev0907
    Inherits System.Windows.Forms.UserControl

#Region " Methods "

    Private Sub ComputeForm()

        ' Commits any pending edit from the bound controls to the row first. Without this, a value
        ' still being typed is not yet in the row and would be left out of the results.
        Me.tblF48030PartIBindingSource.EndEdit()
        ' With no 480.30 row loaded for this entity (or a load that failed) there is nothing to compute.
        If Me.tblF48030PartIBindingSource.Current Is Nothing OrElse Me.tblF48030PartIIBindingSource.Current Is Nothing Then Exit Sub
        Dim drF48030PartI As dsClientData.tblF48030PartIRow = DirectCast(DirectCast(Me.tblF48030PartIBindingSource.Current, DataRowView).Row, dsClientData.tblF48030PartIRow)
        ' Part II's pending edit is committed too, before any of its values are read, for the same
        ' reason as Part I's.
        Me.tblF48030PartIIBindingSource.EndEdit()
        Dim drF48030PartII As dsClientData.tblF48030PartIIRow = DirectCast(DirectCast(Me.tblF48030PartIIBindingSource.Current, DataRowView).Row, dsClientData.tblF48030PartIIRow)
        ' C4 is C2 minus C3 on each line. For example, C2 = 500 and C3 = 120 give C4 = 380. The
        ' result is negative when C3 is the larger value.
        drF48030PartI.F48030_C4_L01 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartI.F48030_C2_L01 - drF48030PartI.F48030_C3_L01), 2)
        drF48030PartI.F48030_C4_L02 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartI.F48030_C2_L02 - drF48030PartI.F48030_C3_L02), 2)
        drF48030PartI.F48030_C4_L03 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartI.F48030_C2_L03 - drF48030PartI.F48030_C3_L03), 2)
        drF48030PartI.F48030_C4_L04 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartI.F48030_C2_L04 - drF48030PartI.F48030_C3_L04), 2)
        drF48030PartI.F48030_C4_L05 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartI.F48030_C2_L05 - drF48030PartI.F48030_C3_L05), 2)
        ' L06 has no C3 subtraction, so its C4 is just C2. L06 is also the line left out of the
        ' prior-paid sum below.
        drF48030PartI.F48030_C4_L06 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, drF48030PartI.F48030_C2_L06, 2)
        drF48030PartI.F48030_C4_L07 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartI.F48030_C2_L07 - drF48030PartI.F48030_C3_L07), 2)
        drF48030PartI.F48030_C4_L08 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartI.F48030_C2_L08 - drF48030PartI.F48030_C3_L08), 2)
        drF48030PartI.F48030_C4_L09 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartI.F48030_C2_L09 - drF48030PartI.F48030_C3_L09), 2)
        drF48030PartI.F48030_C4_L10 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartI.F48030_C2_L10 - drF48030PartI.F48030_C3_L10), 2)
        drF48030PartI.F48030_C4_L11 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartI.F48030_C2_L11 - drF48030PartI.F48030_C3_L11), 2)
        ' C6 is how far C5 exceeds C4, and C7 below is how far C5 falls short of C4. At most one
        ' of them is nonzero, and both are 0 when C5 equals C4. For example, C4 = 100 and C5 = 130
        ' give C6 = 30 and C7 = 0. These lines read C4, so they must stay after the C4 lines
        ' above.
        drF48030PartI.F48030_C6_L01 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L01 > drF48030PartI.F48030_C4_L01, drF48030PartI.F48030_C5_L01 - drF48030PartI.F48030_C4_L01, 0), 2)
        drF48030PartI.F48030_C6_L02 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L02 > drF48030PartI.F48030_C4_L02, drF48030PartI.F48030_C5_L02 - drF48030PartI.F48030_C4_L02, 0), 2)
        drF48030PartI.F48030_C6_L03 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L03 > drF48030PartI.F48030_C4_L03, drF48030PartI.F48030_C5_L03 - drF48030PartI.F48030_C4_L03, 0), 2)
        drF48030PartI.F48030_C6_L04 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L04 > drF48030PartI.F48030_C4_L04, drF48030PartI.F48030_C5_L04 - drF48030PartI.F48030_C4_L04, 0), 2)
        drF48030PartI.F48030_C6_L05 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L05 > drF48030PartI.F48030_C4_L05, drF48030PartI.F48030_C5_L05 - drF48030PartI.F48030_C4_L05, 0), 2)
        drF48030PartI.F48030_C6_L06 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L06 > drF48030PartI.F48030_C4_L06, drF48030PartI.F48030_C5_L06 - drF48030PartI.F48030_C4_L06, 0), 2)
        drF48030PartI.F48030_C6_L07 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L07 > drF48030PartI.F48030_C4_L07, drF48030PartI.F48030_C5_L07 - drF48030PartI.F48030_C4_L07, 0), 2)
        drF48030PartI.F48030_C6_L08 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L08 > drF48030PartI.F48030_C4_L08, drF48030PartI.F48030_C5_L08 - drF48030PartI.F48030_C4_L08, 0), 2)
        drF48030PartI.F48030_C6_L09 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L09 > drF48030PartI.F48030_C4_L09, drF48030PartI.F48030_C5_L09 - drF48030PartI.F48030_C4_L09, 0), 2)
        drF48030PartI.F48030_C6_L10 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L10 > drF48030PartI.F48030_C4_L10, drF48030PartI.F48030_C5_L10 - drF48030PartI.F48030_C4_L10, 0), 2)
        drF48030PartI.F48030_C6_L11 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L11 > drF48030PartI.F48030_C4_L11, drF48030PartI.F48030_C5_L11 - drF48030PartI.F48030_C4_L11, 0), 2)
        ' These mirror the C6 lines. For example, C4 = 100 and C5 = 80 give C7 = 20 and C6 = 0.
        drF48030PartI.F48030_C7_L01 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L01 < drF48030PartI.F48030_C4_L01, drF48030PartI.F48030_C4_L01 - drF48030PartI.F48030_C5_L01, 0), 2)
        drF48030PartI.F48030_C7_L02 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L02 < drF48030PartI.F48030_C4_L02, drF48030PartI.F48030_C4_L02 - drF48030PartI.F48030_C5_L02, 0), 2)
        drF48030PartI.F48030_C7_L03 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L03 < drF48030PartI.F48030_C4_L03, drF48030PartI.F48030_C4_L03 - drF48030PartI.F48030_C5_L03, 0), 2)
        drF48030PartI.F48030_C7_L04 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L04 < drF48030PartI.F48030_C4_L04, drF48030PartI.F48030_C4_L04 - drF48030PartI.F48030_C5_L04, 0), 2)
        drF48030PartI.F48030_C7_L05 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L05 < drF48030PartI.F48030_C4_L05, drF48030PartI.F48030_C4_L05 - drF48030PartI.F48030_C5_L05, 0), 2)
        drF48030PartI.F48030_C7_L06 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L06 < drF48030PartI.F48030_C4_L06, drF48030PartI.F48030_C4_L06 - drF48030PartI.F48030_C5_L06, 0), 2)
        drF48030PartI.F48030_C7_L07 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L07 < drF48030PartI.F48030_C4_L07, drF48030PartI.F48030_C4_L07 - drF48030PartI.F48030_C5_L07, 0), 2)
        drF48030PartI.F48030_C7_L08 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L08 < drF48030PartI.F48030_C4_L08, drF48030PartI.F48030_C4_L08 - drF48030PartI.F48030_C5_L08, 0), 2)
        drF48030PartI.F48030_C7_L09 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L09 < drF48030PartI.F48030_C4_L09, drF48030PartI.F48030_C4_L09 - drF48030PartI.F48030_C5_L09, 0), 2)
        drF48030PartI.F48030_C7_L10 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L10 < drF48030PartI.F48030_C4_L10, drF48030PartI.F48030_C4_L10 - drF48030PartI.F48030_C5_L10, 0), 2)
        drF48030PartI.F48030_C7_L11 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(drF48030PartI.F48030_C5_L11 < drF48030PartI.F48030_C4_L11, drF48030PartI.F48030_C4_L11 - drF48030PartI.F48030_C5_L11, 0), 2)
        ' Totals are formed here only for columns C1, C2 and C5. The inputs are summed as entered
        ' and rounded once, so the total is not a sum of individually rounded values.
        drF48030PartI.F48030_C1_Total = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, drF48030PartI.F48030_C1_L01 + drF48030PartI.F48030_C1_L02 + drF48030PartI.F48030_C1_L03 + drF48030PartI.F48030_C1_L04 + drF48030PartI.F48030_C1_L05 + drF48030PartI.F48030_C1_L06 + drF48030PartI.F48030_C1_L07 + drF48030PartI.F48030_C1_L08 + drF48030PartI.F48030_C1_L09 + drF48030PartI.F48030_C1_L10 + drF48030PartI.F48030_C1_L11, 2)
        drF48030PartI.F48030_C2_Total = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, drF48030PartI.F48030_C2_L01 + drF48030PartI.F48030_C2_L02 + drF48030PartI.F48030_C2_L03 + drF48030PartI.F48030_C2_L04 + drF48030PartI.F48030_C2_L05 + drF48030PartI.F48030_C2_L06 + drF48030PartI.F48030_C2_L07 + drF48030PartI.F48030_C2_L08 + drF48030PartI.F48030_C2_L09 + drF48030PartI.F48030_C2_L10 + drF48030PartI.F48030_C2_L11, 2)
        drF48030PartI.F48030_C5_Total = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, drF48030PartI.F48030_C5_L01 + drF48030PartI.F48030_C5_L02 + drF48030PartI.F48030_C5_L03 + drF48030PartI.F48030_C5_L04 + drF48030PartI.F48030_C5_L05 + drF48030PartI.F48030_C5_L06 + drF48030PartI.F48030_C5_L07 + drF48030PartI.F48030_C5_L08 + drF48030PartI.F48030_C5_L09 + drF48030PartI.F48030_C5_L10 + drF48030PartI.F48030_C5_L11, 2)
        ' Each month's difference is withheld minus deposited. It is negative when more was
        ' deposited than withheld.
        drF48030PartII.Diff01 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith01 - drF48030PartII.TaxDep01), 2)
        ' For example, TaxWith02 = 300 and TaxDep02 = 350 give Diff02 = -50.
        drF48030PartII.Diff02 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith02 - drF48030PartII.TaxDep02), 2)
        drF48030PartII.Diff03 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith03 - drF48030PartII.TaxDep03), 2)
        drF48030PartII.Diff04 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith04 - drF48030PartII.TaxDep04), 2)
        drF48030PartII.Diff05 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith05 - drF48030PartII.TaxDep05), 2)
        drF48030PartII.Diff06 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith06 - drF48030PartII.TaxDep06), 2)
        drF48030PartII.Diff07 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith07 - drF48030PartII.TaxDep07), 2)
        drF48030PartII.Diff08 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith08 - drF48030PartII.TaxDep08), 2)
        drF48030PartII.Diff09 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith09 - drF48030PartII.TaxDep09), 2)
        drF48030PartII.Diff10 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith10 - drF48030PartII.TaxDep10), 2)
        drF48030PartII.Diff11 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith11 - drF48030PartII.TaxDep11), 2)
        drF48030PartII.Diff12 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, (drF48030PartII.TaxWith12 - drF48030PartII.TaxDep12), 2)
        ' This is a local value only: the prior payments feed TaxDue and are not stored in either
        ' row.
        Dim TaxPaidPrior12 As Decimal = 0D
        ' Sums C3 over lines L01 to L11 except L06, which matches L06's C4 above. For example, C3
        ' = 50 on L01 and 30 on L06, with all others 0, gives 50.
        TaxPaidPrior12 = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, drF48030PartI.F48030_C3_L01 + drF48030PartI.F48030_C3_L02 + drF48030PartI.F48030_C3_L03 + drF48030PartI.F48030_C3_L04 + drF48030PartI.F48030_C3_L05 + drF48030PartI.F48030_C3_L07 + drF48030PartI.F48030_C3_L08 + drF48030PartI.F48030_C3_L09 + drF48030PartI.F48030_C3_L10 + drF48030PartI.F48030_C3_L11, 2)
        ' This total is stored in the row but does not enter TaxDue, which uses the withheld and
        ' deposited totals and the prior payments from Part I.
        drF48030PartII.TaxPaidTotal = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, drF48030PartII.TaxPaid01 + drF48030PartII.TaxPaid02 + drF48030PartII.TaxPaid03 + drF48030PartII.TaxPaid04 + drF48030PartII.TaxPaid05 + drF48030PartII.TaxPaid06 + drF48030PartII.TaxPaid07 + drF48030PartII.TaxPaid08 + drF48030PartII.TaxPaid09 + drF48030PartII.TaxPaid10 + drF48030PartII.TaxPaid11 + drF48030PartII.TaxPaid12, 2)
        ' Summed from the twelve monthly amounts as entered, not from the rounded Diff values.
        ' TaxDue below reads it.
        drF48030PartII.TaxWithTotal = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, drF48030PartII.TaxWith01 + drF48030PartII.TaxWith02 + drF48030PartII.TaxWith03 + drF48030PartII.TaxWith04 + drF48030PartII.TaxWith05 + drF48030PartII.TaxWith06 + drF48030PartII.TaxWith07 + drF48030PartII.TaxWith08 + drF48030PartII.TaxWith09 + drF48030PartII.TaxWith10 + drF48030PartII.TaxWith11 + drF48030PartII.TaxWith12, 2)
        ' Also summed from the entered monthly amounts. TaxDue subtracts it, so a larger deposit
        ' total lowers the amount to pay or raises the credit.
        drF48030PartII.TaxDepTotal = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, drF48030PartII.TaxDep01 + drF48030PartII.TaxDep02 + drF48030PartII.TaxDep03 + drF48030PartII.TaxDep04 + drF48030PartII.TaxDep05 + drF48030PartII.TaxDep06 + drF48030PartII.TaxDep07 + drF48030PartII.TaxDep08 + drF48030PartII.TaxDep09 + drF48030PartII.TaxDep10 + drF48030PartII.TaxDep11 + drF48030PartII.TaxDep12, 2)
        ' This reads the withheld and deposited totals just set above, so those two lines must run
        ' first. For example, withheld 1,000, deposited 700 and prior paid 200 give 100. With
        ' prior paid 400, the result is -100 instead.
        Dim TaxDue As Decimal = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, drF48030PartII.TaxWithTotal - drF48030PartII.TaxDepTotal - TaxPaidPrior12, 2)
        ' A positive balance becomes the amount to pay. A negative balance gives 0 here and goes
        ' to CreditForward below. A balance of exactly 0 leaves both fields at 0. IIf evaluates
        ' both branches before choosing.
        drF48030PartII.AmountToPaid = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(TaxDue < 0D, 0, TaxDue), 2)
        ' Math.Abs turns the negative balance into a positive credit, so -100 is carried forward
        ' as 100.
        drF48030PartII.CreditForward = Me.Utilities.Round(My.Settings.RoundBehaviorINFO, IIf(TaxDue > 0D, 0, Math.Abs(TaxDue)), 2)
        ' Mono's binding does not repaint the boxes when the row is set directly: read the new values.
        For Each b As Binding In Me.BindingContext(Me.tblF48030PartIBindingSource).Bindings : b.ReadValue() : Next
        ' Part II's controls need their own loop because each binding source has its own binding
        ' manager in BindingContext. ReadValue copies the row's value into the control. Both loops
        ' run last so the controls see every value set above, including AmountToPaid and
        ' CreditForward.
        For Each b As Binding In Me.BindingContext(Me.tblF48030PartIIBindingSource).Bindings : b.ReadValue() : Next

    End Sub

#End Region

End Class
