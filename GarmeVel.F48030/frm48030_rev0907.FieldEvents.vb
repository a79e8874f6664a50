' Event handlers for a tax form's user control, in three groups. One shared Validated handler,
' wired to the numeric boxes of columns C1 to C7, the TaxPaid, TaxDep, TaxWith and Diff rows, the
' credit and amount boxes and the industry type box, reruns ComputeForm whenever one of them
' passes validation. The amended-date controls let the user pick a date from a calendar only while
' the amended check box is ticked. The industrial code is picked from the frmIndustrialCodes
' dialog, opened from a label or the text box. Because both the date and the code are set from
' code, each handler pushes the new text into the data binding itself.
Option Explicit On


Partial Public Class frm48030_rev0907
    Inherits System.Windows.Forms.UserControl

#Region "Global Definitions"


    'THE FOLLOWING REGION CODES ARE FOR VALIDATING THE CALCULATION FIELDS.  IF THEY HAVE CHANGED 
    'ANY VALUES ON THIS FORM WE NEED TO RECALCULATE THE FORM SO THAT THE USER CAN PROCEED WITH 
    'SAVING IT OR ANY OTHER ACTION.  THESE ROUTINES CALL THE CALCULATE CODE OF EACH FORM AND ENSURES 
    'COMPUTATIONAL DATA CONSISTENCY ACROSS THE FORM'S WORK AREA.

#Region "Forms Fields Validation to Force Calculation Process Call"
    ''' <summary>
    ''' Validated is raised when focus leaves one of these boxes and validation succeeds. It is
    ''' raised even if the value did not change, so leaving a box runs the full calculation again.
    ''' </summary>
    Private Sub FormCompute_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles F48030_C4_L10NumericTextBox.Validated, F48030_C4_L09NumericTextBox.Validated, _
                F48030_C4_L08NumericTextBox.Validated, F48030_C4_L07NumericTextBox.Validated, _
                F48030_C4_L06NumericTextBox.Validated, F48030_C4_L05NumericTextBox.Validated, _
                F48030_C4_L03NumericTextBox.Validated, F48030_C4_L04NumericTextBox.Validated, _
                F48030_C4_L01NumericTextBox.Validated, _
                F48030_C3_L10NumericTextBox.Validated, F48030_C3_L09NumericTextBox.Validated, _
                F48030_C3_L08NumericTextBox.Validated, F48030_C3_L07NumericTextBox.Validated, _
                F48030_C3_L05NumericTextBox.Validated, F48030_C3_L04NumericTextBox.Validated, _
                F48030_C3_L03NumericTextBox.Validated, F48030_C3_L02NumericTextBox.Validated, _
                F48030_C3_L01NumericTextBox.Validated, F48030_C2_TotalNumericTextBox.Validated, _
                F48030_C2_L10NumericTextBox.Validated, F48030_C2_L09NumericTextBox.Validated, _
                F48030_C2_L08NumericTextBox.Validated, F48030_C2_L07NumericTextBox.Validated, _
                F48030_C2_L06NumericTextBox.Validated, F48030_C2_L05NumericTextBox.Validated, _
                F48030_C2_L04NumericTextBox.Validated, F48030_C2_L03NumericTextBox.Validated, _
                F48030_C2_L02NumericTextBox.Validated, F48030_C2_L01NumericTextBox.Validated, _
                F48030_C1_TotalNumericTextBox.Validated, _
                F48030_C1_L10NumericTextBox.Validated, F48030_C1_L09NumericTextBox.Validated, _
                F48030_C1_L08NumericTextBox.Validated, F48030_C1_L07NumericTextBox.Validated, _
                F48030_C1_L06NumericTextBox.Validated, F48030_C1_L05NumericTextBox.Validated, _
                F48030_C1_L04NumericTextBox.Validated, F48030_C1_L03NumericTextBox.Validated, _
                F48030_C1_L02NumericTextBox.Validated, F48030_C1_L01NumericTextBox.Validated, _
                F48030_C4_L02NumericTextBox.Validated, _
                F48030_C6_L05NumericTextBox.Validated, F48030_C6_L04NumericTextBox.Validated, _
                F48030_C6_L03NumericTextBox.Validated, F48030_C6_L02NumericTextBox.Validated, _
                F48030_C6_L01NumericTextBox.Validated, F48030_C5_TotalNumericTextBox.Validated, _
                F48030_C5_L10NumericTextBox.Validated, F48030_C5_L09NumericTextBox.Validated, _
                F48030_C5_L08NumericTextBox.Validated, F48030_C5_L07NumericTextBox.Validated, _
                F48030_C5_L06NumericTextBox.Validated, F48030_C5_L05NumericTextBox.Validated, _
                F48030_C5_L04NumericTextBox.Validated, F48030_C5_L03NumericTextBox.Validated, _
                F48030_C5_L02NumericTextBox.Validated, F48030_C5_L01NumericTextBox.Validated, _
                F48030_C7_L10NumericTextBox.Validated, F48030_C7_L09NumericTextBox.Validated, _
                F48030_C7_L08NumericTextBox.Validated, F48030_C7_L07NumericTextBox.Validated, _
                F48030_C7_L06NumericTextBox.Validated, F48030_C7_L05NumericTextBox.Validated, _
                F48030_C7_L04NumericTextBox.Validated, F48030_C7_L03NumericTextBox.Validated, _
                F48030_C7_L02NumericTextBox.Validated, F48030_C7_L01NumericTextBox.Validated, _
                F48030_C6_L10NumericTextBox.Validated, F48030_C6_L09NumericTextBox.Validated, _
                F48030_C6_L08NumericTextBox.Validated, F48030_C6_L07NumericTextBox.Validated, _
                F48030_C6_L06NumericTextBox.Validated, _
                TaxPaid01NumericTextBox.Validated, TaxPaidTotalNumericTextBox.Validated, _
                TaxPaid12NumericTextBox.Validated, _
                TaxPaid11NumericTextBox.Validated, TaxPaid10NumericTextBox.Validated, _
                TaxPaid09NumericTextBox.Validated, TaxPaid08NumericTextBox.Validated, _
                TaxPaid07NumericTextBox.Validated, TaxPaid06NumericTextBox.Validated, _
                TaxPaid05NumericTextBox.Validated, TaxPaid04NumericTextBox.Validated, _
                TaxPaid03NumericTextBox.Validated, TaxPaid02NumericTextBox.Validated, _
                TaxDepTotalNumericTextBox.Validated, TaxDep12NumericTextBox.Validated, _
                TaxDep11NumericTextBox.Validated, TaxDep10NumericTextBox.Validated, _
                TaxDep09NumericTextBox.Validated, TaxDep08NumericTextBox.Validated, _
                TaxDep07NumericTextBox.Validated, TaxDep06NumericTextBox.Validated, _
                TaxDep05NumericTextBox.Validated, TaxDep04NumericTextBox.Validated, _
                TaxDep03NumericTextBox.Validated, TaxDep02NumericTextBox.Validated, _
                TaxDep01NumericTextBox.Validated, TaxWithTotalNumericTextBox.Validated, _
                TaxWith12NumericTextBox.Validated, TaxWith11NumericTextBox.Validated, _
                TaxWith10NumericTextBox.Validated, TaxWith09NumericTextBox.Validated, _
                TaxWith08NumericTextBox.Validated, TaxWith07NumericTextBox.Validated, _
                TaxWith06NumericTextBox.Validated, TaxWith05NumericTextBox.Validated, _
                TaxWith04NumericTextBox.Validated, TaxWith03NumericTextBox.Validated, _
                TaxWith02NumericTextBox.Validated, _
                TaxWith01NumericTextBox.Validated, CreditForwardNumericTextBox.Validated, _
                AmountToPaidNumericTextBox.Validated, Diff12NumericTextBox.Validated, _
                Diff11NumericTextBox.Validated, Diff10NumericTextBox.Validated, _
                Diff09NumericTextBox.Validated, Diff08NumericTextBox.Validated, _
                Diff07NumericTextBox.Validated, Diff06NumericTextBox.Validated, _
                Diff05NumericTextBox.Validated, Diff04NumericTextBox.Validated, _
                Diff03NumericTextBox.Validated, Diff02NumericTextBox.Validated, _
                Diff01NumericTextBox.Validated, F48030TypeOfIndustryTextBox.Validated, _
                F48030_C5_L11NumericTextBox.Validated, F48030_C3_L11NumericTextBox.Validated, _
                F48030_C2_L11NumericTextBox.Validated, F48030_C1_L11NumericTextBox.Validated

        ' Totals boxes are in the handler list as well, so a total the user overwrites is computed
        ' again as soon as focus leaves it.
        ComputeForm()

    End Sub

#End Region
#End Region

    ''' <summary>
    ''' The calendar is built with the year after MyCurrentTaxYear. The picked date is written
    ''' straight into the box and then into the bound field.
    ''' </summary>
    Private Sub btnAmendedDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnAmendedDate.Click

        'THIS OPENS THE CALENDAR BUTTON

        Dim CalendarUC As New VALRENO.Utilities.Calendar(MyCurrentTaxYear + 1)

        ' The box's current text is passed as the calendar's starting value, and whatever
        ' OpenCalendar returns replaces that text.
        AmendedDateTextBox.Text = CalendarUC.OpenCalendar(AmendedDateTextBox.Text, Nothing)
        ' Set from code, the box never validates, so its value is written to the row here.
        AmendedDateTextBox.DataBindings("Text").WriteValue()

    End Sub

    ''' <summary>
    ''' The checked state controls both the date box and its picker button. A date can only be
    ''' entered, typed or picked, while the form is marked amended.
    ''' </summary>
    Private Sub AmendedCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmendedCheckBox.CheckedChanged

        'THIS CONTROLS THE ENABLING AND DISABLING OF THE TEXT AND CALENDAR BUTTON

        If AmendedCheckBox.Checked Then
            ' The box becomes editable again, so the user can also type a date by hand.
            AmendedDateTextBox.ReadOnly = False
            ' The button is shown only in the amended state, so the calendar cannot be opened
            ' otherwise.
            btnAmendedDate.Visible = True
        Else
            AmendedDateTextBox.ReadOnly = True
            ' Clearing the text when the box is unticked drops any date entered earlier, so the
            ' box does not show a date for a form that is no longer marked amended.
            AmendedDateTextBox.Text = ""
            ' Hiding the button together with making the box read-only blocks both ways of
            ' entering a date.
            btnAmendedDate.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Clicking the label and double-clicking the text box run the same steps, so a change to how
    ''' the code is picked must be made in both handlers.
    ''' </summary>
    Private Sub lblIndustrialCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblIndustrialCode.Click

        'THIS WILL OPEN THE INDUSTRIAL CODE CONTROL

        Dim frm As New frmIndustrialCodes

        ' Only OK applies a value. The dialog's OK button sets DialogResult to OK, and Cancel
        ' leaves the current code as it was.
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' GetIndustrialCode returns the selected child entry's value, or an empty string when
            ' no child entry is selected. Pressing OK with nothing chosen therefore blanks the
            ' code.
            CompanyIndustrialCodeTextBox.Text = frm.GetIndustrialCode
            ' The text is set from code, so the box is never validated by the user. Writing the
            ' binding here puts the code into the data row straight away.
            CompanyIndustrialCodeTextBox.DataBindings("Text").WriteValue()
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking the text box opens the same lookup dialog as clicking the label.
    ''' </summary>
    Private Sub CompanyIndustrialCodeTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyIndustrialCodeTextBox.DoubleClick

        'THIS WILL OPEN THE INDUSTRIAL CODE CONTROL

        Dim frm As New frmIndustrialCodes

        ' As with the label, a cancelled dialog leaves the existing code untouched.
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The child list is filtered by the parent combo's ParentID, so the returned value
            ' comes from the chosen parent group.
            CompanyIndustrialCodeTextBox.Text = frm.GetIndustrialCode
            ' Without this write, the bound row would keep its old code until the box was next
            ' validated.
            CompanyIndustrialCodeTextBox.DataBindings("Text").WriteValue()
        End If

    End Sub
End Class
