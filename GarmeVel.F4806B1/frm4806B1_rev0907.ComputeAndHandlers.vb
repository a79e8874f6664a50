' Holds the calculation and button handlers of the tblF4806B1 entry control. When one of the
' listed boxes is left, ComputeForm commits the pending edit into the current tblF4806B1Row. It
' then derives the dependent columns, the monthly differences and the balance from the entered
' values, and writes three totals straight into their boxes. Every binding then rereads the row so
' the derived values appear. Print and save go through ValidData and SaveData, cancel goes through
' CloseForm, and the date and industrial-code controls fill their boxes from modal pickers.
Imports VALRENO.Utilities.Functions

Partial Public Class frm4806B1_rev0907
    Inherits System.Windows.Forms.UserControl

    Private Sub ComputeForm()
        ' EndEdit pushes the value still held by the control being left into the row, so the sums
        ' below see the figure just typed rather than the previous one.
        TblF4806B1BindingSource.EndEdit()

        ' Works on whichever row the binding source is positioned on. With no current row, Current
        ' is Nothing and reading .Row throws, so a loaded record is required.
        With CType(CType(TblF4806B1BindingSource.Current, DataRowView).Row, dsClientData.tblF4806B1Row)

            ' Column 4 is column 2 less column 3 on the same line.
            .F4806B1_C4_L01 = .F4806B1_C2_L01 - .F4806B1_C3_L01
            .F4806B1_C4_L02 = .F4806B1_C2_L02 - .F4806B1_C3_L02
            .F4806B1_C4_L03 = .F4806B1_C2_L03 - .F4806B1_C3_L03
            .F4806B1_C4_L04 = .F4806B1_C2_L04 - .F4806B1_C3_L04
            .F4806B1_C4_L05 = .F4806B1_C2_L05 - .F4806B1_C3_L05
            .F4806B1_C4_L06 = .F4806B1_C2_L06 - .F4806B1_C3_L06
            .F4806B1_C4_L07 = .F4806B1_C2_L07 - .F4806B1_C3_L07
            .F4806B1_C4_L08 = .F4806B1_C2_L08 - .F4806B1_C3_L08
            .F4806B1_C4_L09 = .F4806B1_C2_L09 - .F4806B1_C3_L09
            .F4806B1_C4_L10 = .F4806B1_C2_L10 - .F4806B1_C3_L10

            ' Column 6 keeps only the amount by which column 5 exceeds column 4, otherwise zero;
            ' with C4 at 300 and C5 at 350, C6 is 50.
            .F4806B1_C6_L01 = IIf(.F4806B1_C5_L01 > .F4806B1_C4_L01, .F4806B1_C5_L01 - .F4806B1_C4_L01, 0)
            .F4806B1_C6_L02 = IIf(.F4806B1_C5_L02 > .F4806B1_C4_L02, .F4806B1_C5_L02 - .F4806B1_C4_L02, 0)
            .F4806B1_C6_L03 = IIf(.F4806B1_C5_L03 > .F4806B1_C4_L03, .F4806B1_C5_L03 - .F4806B1_C4_L03, 0)
            .F4806B1_C6_L04 = IIf(.F4806B1_C5_L04 > .F4806B1_C4_L04, .F4806B1_C5_L04 - .F4806B1_C4_L04, 0)
            .F4806B1_C6_L05 = IIf(.F4806B1_C5_L05 > .F4806B1_C4_L05, .F4806B1_C5_L05 - .F4806B1_C4_L05, 0)
            .F4806B1_C6_L06 = IIf(.F4806B1_C5_L06 > .F4806B1_C4_L06, .F4806B1_C5_L06 - .F4806B1_C4_L06, 0)
            .F4806B1_C6_L07 = IIf(.F4806B1_C5_L07 > .F4806B1_C4_L07, .F4806B1_C5_L07 - .F4806B1_C4_L07, 0)
            .F4806B1_C6_L08 = IIf(.F4806B1_C5_L08 > .F4806B1_C4_L08, .F4806B1_C5_L08 - .F4806B1_C4_L08, 0)
            .F4806B1_C6_L09 = IIf(.F4806B1_C5_L09 > .F4806B1_C4_L09, .F4806B1_C5_L09 - .F4806B1_C4_L09, 0)
            .F4806B1_C6_L10 = IIf(.F4806B1_C5_L10 > .F4806B1_C4_L10, .F4806B1_C5_L10 - .F4806B1_C4_L10, 0)

            ' Column 7 is the mirror case, the amount by which column 4 exceeds column 5. So at
            ' most one of columns 6 and 7 is non-zero on a line, and both are zero when the two
            ' are equal; with C4 at 300 and C5 at 250, C7 is 50 and C6 is 0.
            .F4806B1_C7_L01 = IIf(.F4806B1_C5_L01 < .F4806B1_C4_L01, .F4806B1_C4_L01 - .F4806B1_C5_L01, 0)
            .F4806B1_C7_L02 = IIf(.F4806B1_C5_L02 < .F4806B1_C4_L02, .F4806B1_C4_L02 - .F4806B1_C5_L02, 0)
            .F4806B1_C7_L03 = IIf(.F4806B1_C5_L03 < .F4806B1_C4_L03, .F4806B1_C4_L03 - .F4806B1_C5_L03, 0)
            .F4806B1_C7_L04 = IIf(.F4806B1_C5_L04 < .F4806B1_C4_L04, .F4806B1_C4_L04 - .F4806B1_C5_L04, 0)
            .F4806B1_C7_L05 = IIf(.F4806B1_C5_L05 < .F4806B1_C4_L05, .F4806B1_C4_L05 - .F4806B1_C5_L05, 0)
            .F4806B1_C7_L06 = IIf(.F4806B1_C5_L06 < .F4806B1_C4_L06, .F4806B1_C4_L06 - .F4806B1_C5_L06, 0)
            .F4806B1_C7_L07 = IIf(.F4806B1_C5_L07 < .F4806B1_C4_L07, .F4806B1_C4_L07 - .F4806B1_C5_L07, 0)
            .F4806B1_C7_L08 = IIf(.F4806B1_C5_L08 < .F4806B1_C4_L08, .F4806B1_C4_L08 - .F4806B1_C5_L08, 0)
            .F4806B1_C7_L09 = IIf(.F4806B1_C5_L09 < .F4806B1_C4_L09, .F4806B1_C4_L09 - .F4806B1_C5_L09, 0)
            .F4806B1_C7_L10 = IIf(.F4806B1_C5_L10 < .F4806B1_C4_L10, .F4806B1_C4_L10 - .F4806B1_C5_L10, 0)

            ' These three totals go straight to the boxes' Text rather than to a row column, so
            ' the decimal sum is turned into text using the current culture.
            Me.F4806B1_C1_TotalNumericTextBox.Text = .F4806B1_C1_L01 + .F4806B1_C1_L02 + .F4806B1_C1_L03 + .F4806B1_C1_L04 + .F4806B1_C1_L05 + .F4806B1_C1_L06 + .F4806B1_C1_L07 + .F4806B1_C1_L08 + .F4806B1_C1_L09 + .F4806B1_C1_L10
            Me.F4806B1_C2_TotalNumericTextBox.Text = .F4806B1_C2_L01 + .F4806B1_C2_L02 + .F4806B1_C2_L03 + .F4806B1_C2_L04 + .F4806B1_C2_L05 + .F4806B1_C2_L06 + .F4806B1_C2_L07 + .F4806B1_C2_L08 + .F4806B1_C2_L09 + .F4806B1_C2_L10
            Me.F4806B1_C5_TotalNumericTextBox.Text = .F4806B1_C5_L01 + .F4806B1_C5_L02 + .F4806B1_C5_L03 + .F4806B1_C5_L04 + .F4806B1_C5_L05 + .F4806B1_C5_L06 + .F4806B1_C5_L07 + .F4806B1_C5_L08 + .F4806B1_C5_L09 + .F4806B1_C5_L10

            ' Each of the twelve periods gets TaxWith minus TaxDep; the difference is negative
            ' when more was deposited than withheld.
            .Diff01 = .TaxWith01 - .TaxDep01
            .Diff02 = .TaxWith02 - .TaxDep02
            .Diff03 = .TaxWith03 - .TaxDep03
            .Diff04 = .TaxWith04 - .TaxDep04
            .Diff05 = .TaxWith05 - .TaxDep05
            .Diff06 = .TaxWith06 - .TaxDep06
            .Diff07 = .TaxWith07 - .TaxDep07
            .Diff08 = .TaxWith08 - .TaxDep08
            .Diff09 = .TaxWith09 - .TaxDep09
            .Diff10 = .TaxWith10 - .TaxDep10
            .Diff11 = .TaxWith11 - .TaxDep11
            .Diff12 = .TaxWith12 - .TaxDep12

            ' The column 3 total is kept only in this local; it feeds the balance lines below and
            ' is stored nowhere.
            dim TotalCredits as decimal = 0
            TotalCredits = .F4806B1_C3_L01 + .F4806B1_C3_L02 + .F4806B1_C3_L03 + .F4806B1_C3_L04 + .F4806B1_C3_L05 + .F4806B1_C3_L06 + .F4806B1_C3_L07 + .F4806B1_C3_L08 + .F4806B1_C3_L09 + .F4806B1_C3_L10

            ' These totals must be set before the balance lines, which read TaxWithTotal and
            ' TaxDepTotal back from the row.
            .TaxPaidTotal = .TaxPaid01 + .TaxPaid02 + .TaxPaid03 + .TaxPaid04 + .TaxPaid05 + .TaxPaid06 + .TaxPaid07 + .TaxPaid08 + .TaxPaid09 + .TaxPaid10 + .TaxPaid11 + .TaxPaid12
            .TaxWithTotal = .TaxWith01 + .TaxWith02 + .TaxWith03 + .TaxWith04 + .TaxWith05 + .TaxWith06 + .TaxWith07 + .TaxWith08 + .TaxWith09 + .TaxWith10 + .TaxWith11 + .TaxWith12
            .TaxDepTotal = .TaxDep01 + .TaxDep02 + .TaxDep03 + .TaxDep04 + .TaxDep05 + .TaxDep06 + .TaxDep07 + .TaxDep08 + .TaxDep09 + .TaxDep10 + .TaxDep11 + .TaxDep12

            ' The balance due is the withheld total less deposits and credits when that is
            ' positive, otherwise zero. With TaxWith 1000, TaxDep 600 and credits 100, 1000
            ' exceeds 700, so the result is 400 - 100 = 300.
            .AmountToPaid = IIf(.TaxWithTotal > .TaxDepTotal + TotalCredits, Math.Abs(.TaxWithTotal - .TaxDepTotal) - TotalCredits, 0)
            ' The credit carried forward is the other side: deposits plus credits less the
            ' withheld total, when they exceed it. With TaxWith 500, TaxDep 400 and credits 300,
            ' 700 exceeds 500, so the result is 200; when both sides are equal, both fields stay
            ' 0.
            .CreditForward = IIf(.TaxWithTotal < .TaxDepTotal + TotalCredits, Math.Abs(.TaxDepTotal + TotalCredits - .TaxWithTotal), 0)

        End With
        ' Mono's binding does not repaint the boxes when the row is set directly: read the new values.
        For Each b As Binding In Me.TblF4806B1BindingSource.CurrencyManager.Bindings : b.ReadValue() : Next

    End Sub

    ''' <summary>
    ''' One handler serves the bound boxes, the derived and total boxes included, so leaving any of
    ''' them recomputes the whole row. Validated is raised only after validation has passed, so an
    ''' entry rejected by its box does not trigger a recalculation.
    ''' </summary>
    Private Sub FormCompute_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles F4806B1TypeOfIndustryTextBox.Validated, F4806B1_C4_L03NumericTextBox.Validated, F4806B1_C4_L02NumericTextBox.Validated, F4806B1_C4_L01NumericTextBox.Validated, F4806B1_C3_L09NumericTextBox.Validated, F4806B1_C3_L08NumericTextBox.Validated, F4806B1_C3_L07NumericTextBox.Validated, F4806B1_C3_L06NumericTextBox.Validated, F4806B1_C3_L05NumericTextBox.Validated, F4806B1_C3_L04NumericTextBox.Validated, F4806B1_C3_L03NumericTextBox.Validated, F4806B1_C3_L02NumericTextBox.Validated, F4806B1_C3_L01NumericTextBox.Validated, F4806B1_C2_L09NumericTextBox.Validated, F4806B1_C2_L08NumericTextBox.Validated, F4806B1_C2_L07NumericTextBox.Validated, F4806B1_C2_L06NumericTextBox.Validated, F4806B1_C2_L05NumericTextBox.Validated, F4806B1_C2_L04NumericTextBox.Validated, F4806B1_C2_L03NumericTextBox.Validated, F4806B1_C2_L02NumericTextBox.Validated, F4806B1_C2_L01NumericTextBox.Validated, F4806B1_C1_L09NumericTextBox.Validated, F4806B1_C1_L08NumericTextBox.Validated, F4806B1_C1_L07NumericTextBox.Validated, F4806B1_C1_L06NumericTextBox.Validated, F4806B1_C1_L05NumericTextBox.Validated, F4806B1_C1_L04NumericTextBox.Validated, F4806B1_C1_L03NumericTextBox.Validated, F4806B1_C1_L02NumericTextBox.Validated, F4806B1_C1_L01NumericTextBox.Validated, F4806B1_C7_L09NumericTextBox.Validated, F4806B1_C7_L08NumericTextBox.Validated, F4806B1_C7_L07NumericTextBox.Validated, F4806B1_C7_L06NumericTextBox.Validated, F4806B1_C7_L05NumericTextBox.Validated, F4806B1_C7_L04NumericTextBox.Validated, F4806B1_C7_L03NumericTextBox.Validated, F4806B1_C7_L02NumericTextBox.Validated, F4806B1_C7_L01NumericTextBox.Validated, F4806B1_C6_L09NumericTextBox.Validated, F4806B1_C6_L08NumericTextBox.Validated, F4806B1_C6_L07NumericTextBox.Validated, F4806B1_C6_L06NumericTextBox.Validated, F4806B1_C6_L05NumericTextBox.Validated, F4806B1_C6_L04NumericTextBox.Validated, F4806B1_C6_L03NumericTextBox.Validated, F4806B1_C6_L02NumericTextBox.Validated, F4806B1_C6_L01NumericTextBox.Validated, F4806B1_C5_L09NumericTextBox.Validated, F4806B1_C5_L08NumericTextBox.Validated, F4806B1_C5_L07NumericTextBox.Validated, F4806B1_C5_L06NumericTextBox.Validated, F4806B1_C5_L05NumericTextBox.Validated, F4806B1_C5_L04NumericTextBox.Validated, F4806B1_C5_L03NumericTextBox.Validated, F4806B1_C5_L02NumericTextBox.Validated, F4806B1_C5_L01NumericTextBox.Validated, F4806B1_C4_L09NumericTextBox.Validated, F4806B1_C4_L08NumericTextBox.Validated, F4806B1_C4_L07NumericTextBox.Validated, F4806B1_C4_L06NumericTextBox.Validated, F4806B1_C4_L05NumericTextBox.Validated, F4806B1_C4_L04NumericTextBox.Validated, F4806B1_C1_TotalNumericTextBox.Validated, F4806B1_C2_TotalNumericTextBox.Validated, F4806B1_C5_TotalNumericTextBox.Validated, TaxWithTotalNumericTextBox.Validated, TaxWith11NumericTextBox.Validated, TaxWith10NumericTextBox.Validated, TaxWith07NumericTextBox.Validated, TaxWith06NumericTextBox.Validated, TaxWith05NumericTextBox.Validated, TaxWith04NumericTextBox.Validated, TaxWith03NumericTextBox.Validated, TaxWith02NumericTextBox.Validated, TaxWith01NumericTextBox.Validated, TaxPaidTotalNumericTextBox.Validated, TaxPaid12NumericTextBox.Validated, TaxPaid11NumericTextBox.Validated, TaxPaid10NumericTextBox.Validated, TaxPaid09NumericTextBox.Validated, TaxPaid08NumericTextBox.Validated, TaxPaid07NumericTextBox.Validated, TaxPaid06NumericTextBox.Validated, TaxPaid05NumericTextBox.Validated, TaxPaid04NumericTextBox.Validated, TaxPaid03NumericTextBox.Validated, TaxPaid02NumericTextBox.Validated, TaxPaid01NumericTextBox.Validated, TaxWith08NumericTextBox.Validated, TaxWith09NumericTextBox.Validated, TaxWith12NumericTextBox.Validated, TaxDep04NumericTextBox.Validated, TaxDep03NumericTextBox.Validated, TaxDep02NumericTextBox.Validated, TaxDep01NumericTextBox.Validated, TaxDepTotalNumericTextBox.Validated, TaxDep12NumericTextBox.Validated, TaxDep11NumericTextBox.Validated, TaxDep10NumericTextBox.Validated, TaxDep09NumericTextBox.Validated, TaxDep08NumericTextBox.Validated, TaxDep07NumericTextBox.Validated, TaxDep06NumericTextBox.Validated, TaxDep05NumericTextBox.Validated, Diff12NumericTextBox.Validated, Diff11NumericTextBox.Validated, Diff10NumericTextBox.Validated, Diff09NumericTextBox.Validated, Diff08NumericTextBox.Validated, Diff07NumericTextBox.Validated, Diff06NumericTextBox.Validated, Diff05NumericTextBox.Validated, Diff04NumericTextBox.Validated, Diff03NumericTextBox.Validated, Diff02NumericTextBox.Validated, Diff01NumericTextBox.Validated, AmountToPaidNumericTextBox.Validated, CreditForwardNumericTextBox.Validated, F4806B1_C7_L10NumericTextBox.Validating, F4806B1_C6_L10NumericTextBox.Validated, F4806B1_C5_L10NumericTextBox.Validated, F4806B1_C4_L10NumericTextBox.Validated, F4806B1_C3_L10NumericTextBox.Validated, F4806B1_C1_L10NumericTextBox.Validated, F4806B1_C2_L10NumericTextBox.Validated

        ComputeForm()

    End Sub

    ''' <summary>
    ''' Printing requires ValidData to return True; otherwise only the message is shown and nothing
    ''' is saved or printed.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If ValidData() Then

            Dim printObj As New Printpdf(TaxReturn)
            ' The record is saved before the preview is produced for EntityID.
            Call SaveData()
            Call printObj.PrintOrSave(PDFAction.Preview, EntityID)
        Else
            MsgBox(GetTextLanguage("Verify the Exclamation signs.", "Verifique los signos de exclamación."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' CloseForm decides whether leaving is allowed; a False result keeps this control open.
        If Not CloseForm() Then Exit Sub
        ' The control is looked up in its tax-return container by its own Name and disposed, which
        ' also removes it from that container.
        MyTaxReturnContainer(TaxReturn).Controls(Me.Name).Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The confirmation appears only when SaveData reports success.
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If

    End Sub

    Private Sub btnF4806B1Date_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF4806B1Date.Click
        ' A new calendar is built on each click from the year after MyCurrentTaxYear. The box's
        ' current text is passed in, and whatever OpenCalendar returns replaces it.
        Dim calObj As New VALRENO.Utilities.Calendar(MyCurrentTaxYear + 1)

        Me.F4806B1DateTextBox.Text = calObj.OpenCalendar(Me.F4806B1DateTextBox.Text, Nothing)
    End Sub

    Private Sub btnAmendedDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmendedDate.Click
        ' Uses the same picker as the date button above, but fills the amended date box.
        Dim calObj As New VALRENO.Utilities.Calendar(MyCurrentTaxYear + 1)

        Me.AmendedDateTextBox.Text = calObj.OpenCalendar(Me.AmendedDateTextBox.Text, Nothing)
    End Sub

    Private Sub chkOrigAmended_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOrigAmended.CheckedChanged
        ' An amended date can be typed or picked only while the box is checked.
        If chkOrigAmended.Checked Then
            AmendedDateTextBox.ReadOnly = False
            btnAmendedDate.Visible = True
        Else
            ' Unchecking also clears any amended date already entered, so no date remains while
            ' the box is unchecked.
            AmendedDateTextBox.ReadOnly = True
            AmendedDateTextBox.Text = ""
            btnAmendedDate.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' An empty box is accepted as it is, which lets the user erase the date. Text that parses is
    ''' rewritten in the culture's short date form.
    ''' </summary>
    Private Sub F4806B1DateTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806B1DateTextBox.Validating
        Dim testDate As Date

        'Make sure nothing but dates are entered. Special case: user erases the date
        If F4806B1DateTextBox.TextLength > 0 And Not Date.TryParse(F4806B1DateTextBox.Text, testDate) Then
            ' Cancelling keeps focus in the box until a parsable date or an empty text is entered.
            e.Cancel = True
            MsgBox(GetTextLanguage("Please enter a valid date.", "Debe entrar una fecha válida."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            ' Selecting the text lets the next keystroke replace the bad entry.
            F4806B1DateTextBox.SelectAll()

        Elseif F4806B1DateTextBox.TextLength > 0 Then 
            'e.cancel set to falls by default
            F4806B1DateTextBox.Text = Date.Parse(F4806B1DateTextBox.Text).ToShortDateString
        End If
    End Sub

    Private Sub FormCompute_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    End Sub

    ''' <summary>
    ''' The same dialog is opened by double-clicking the code box. The code changes only on OK, and
    ''' OK with no selection blanks it. Set from code, the box never validates, so its value is written to the row here.
    ''' </summary>
    Private Sub lblIndustrialCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblIndustrialCode.Click
        Dim indForm As New frmIndustrialCodes

        ' ShowDialog blocks until the picker closes, and its result alone decides whether the code
        ' box is touched.
        If indForm.ShowDialog() = DialogResult.OK Then
            CompanyIndustrialCodeTextBox.Text = indForm.GetIndustrialCode
            ' Writing the binding here also matters because ComputeForm's ReadValue pass would
            ' otherwise reload the old row value into the box.
            CompanyIndustrialCodeTextBox.DataBindings("Text").WriteValue()
        End If
    End Sub

    Private Sub CompanyIndustrialCodeTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CompanyIndustrialCodeTextBox.DoubleClick
        Dim indForm As New frmIndustrialCodes

        ' The steps match the label's click handler, so a change to one should be made in both.
        If indForm.ShowDialog() = DialogResult.OK Then
            CompanyIndustrialCodeTextBox.Text = indForm.GetIndustrialCode
            CompanyIndustrialCodeTextBox.DataBindings("Text").WriteValue()
        End If
    End Sub
End Class
