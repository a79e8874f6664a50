' Handles user actions for a control that edits one corrected wage-statement row, bound through
' tblF499R2cW2cBindingSource and stored in tblF499R2cW2c. Flag check boxes unlock their matching
' corrected boxes, write their state into the row, and most of them call ComputeForm; amount boxes
' write their text into the row and call ComputeForm; date boxes are checked and reformatted. The
' buttons delete the row, close the control, or save and print it. The handlers share the shared
' Connection, the row key theF499R2cW2cID, and FormDeleted, which delete sets and cancel reads.
' Both delete and cancel finish by removing this control, by its Name, from the container for
' TaxReturn.
Imports VALRENO.Utilities
Partial Public Class frmF499R2C_rev0911
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Both delegates take no parameters. OnDeleted is raised with no arguments once the delete
    ''' call has returned.
    ''' </summary>
    Public Delegate Sub OnDeletedEventHandler()
    Public Delegate Sub OnSaveDataEventHandler()

    ''' <summary>
    ''' Asks for two confirmations, Yes and then Ok. Cancelling either one leaves the row and the
    ''' control as they are.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' GetTextLanguage is given the English and the Spanish text. Placeholder {0} is filled
        ' with either the person's name or "this ".
        Dim sMsgboxMessage As String = GetTextLanguage("Are you sure you want to delete {0} Return?", "Esta seguro que quiere eliminar la forma {0}?")
        Dim sMissingString As String
        Dim bMissingString As Boolean

        sMissingString = "this "
        ' Only the first corrected name box decides which text is used. If it is empty, the prompt
        ' uses "this " even when the other name boxes contain text.
        bMissingString = String.IsNullOrEmpty(FirstNameCorrTextBox.Text)

        ' When a first name is present, the four name parts are joined with single spaces and "'s"
        ' is added. An empty middle name therefore leaves two spaces between the first and last
        ' names. IIf evaluates both branches, so the joined name is built even when it is not
        ' used.
        If MsgBox(String.Format(sMsgboxMessage, IIf(bMissingString, sMissingString, FirstNameCorrTextBox.Text & " " & MiddleNameCorrTextBox.Text & " " & LastFatherCorrTextBox.Text & " " & LastMotherCorrTextBox.Text & "'s")), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.MySettings.Default.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez eliminada, la información se perderá. ¿Quiere continuar?"), MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, My.MySettings.Default.MsgBoxTitle) = MsgBoxResult.Ok Then
                Try
                    ' The adapter is pointed at the shared Connection before Delete. Delete
                    ' removes the row by theF499R2cW2cID, not by the binding source's current row.
                    tblF499R2cW2cTableAdapter.Connection = Connection
                    tblF499R2cW2cTableAdapter.Delete(theF499R2cW2cID)
                    ' Listeners are told about the delete before FormDeleted is set. If Delete
                    ' throws, the code jumps to the Catch, so neither the event nor the flag
                    ' happens.
                    RaiseEvent OnDeleted()
                    FormDeleted = True
                Catch ex As Exception
                    ' Errors are passed to MyErrorHandler rather than thrown again. The control is
                    ' still removed after the Try block.
                    MyErrorHandler(ex)
                End Try
                MyTaxReturnContainer(TaxReturn).Controls.RemoveByKey(Me.Name)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A control whose row was already deleted has nothing left to close out, so CloseForm is
    ''' skipped. Otherwise a False result from CloseForm keeps the control open.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If Not FormDeleted Then
            If CloseForm() = False Then Return
        End If
        ' Me.Name is the key used to remove the control. The control must have been added to the
        ' TaxReturn container under that same name.
        MyTaxReturnContainer(TaxReturn).Controls.RemoveByKey(Me.Name)
    End Sub

    ''' <summary>
    ''' The calendar is built with the year after MyCurrentTaxYear, so for tax year N it opens on
    ''' year N+1. The current box text is passed in, and whatever OpenCalendar returns replaces the
    ''' box text.
    ''' </summary>
    Private Sub btnDatePenStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDatePenStart.Click
        Dim pcDtp As New Calendar(MyCurrentTaxYear + 1)
        DatePenStartTextBox.Text = pcDtp.OpenCalendar(DatePenStartTextBox.Text, Nothing)
    End Sub
    ''' <summary>
    ''' Works the same way as the pension start date picker: the year after the tax year, seeded
    ''' with the box's current text.
    ''' </summary>
    Private Sub btnSignatureDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSignatureDate.Click
        Dim PcDtp As New Calendar(MyCurrentTaxYear + 1)
        SignatureDateTextBox.Text = PcDtp.OpenCalendar(SignatureDateTextBox.Text, Nothing)
    End Sub
    ''' <summary>
    ''' Handles only KeyDown events raised on the control itself. The key code is turned into a
    ''' SendKeys string by Utilities.KeyEvent and sent again to the window that has focus.
    ''' </summary>
    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub
    ''' <summary>
    ''' An empty box is accepted without any check. Text that DateTime.TryParse cannot read with the
    ''' current culture shows a message, selects the text, and sets e.Cancel so focus stays in the
    ''' box.
    ''' </summary>
    Private Sub DatePenStartTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DatePenStartTextBox.Validating
        If DatePenStartTextBox.Text.Length > 0 Then
            Dim dt As Date

            If Not DateTime.TryParse(DatePenStartTextBox.Text, dt) Then
                MsgBox(GetTextLanguage("Please enter a valid date (mm/dd/yyyy)", "Debe entrar una fecha válida (MM/DD/AAAA)"), MsgBoxStyle.Exclamation, My.MySettings.Default.MsgBoxTitle)
                DatePenStartTextBox.SelectAll()
                e.Cancel = True
            Else
                ' Parsed text is rewritten in the current culture's short date pattern. Any time
                ' part, or a different way of writing the same date, becomes one uniform form.
                DatePenStartTextBox.Text = dt.ToShortDateString
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the other date boxes: empty is accepted, unreadable text cancels validation,
    ''' and a parsed date is rewritten as a short date.
    ''' </summary>
    Private Sub SignatureDateTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SignatureDateTextBox.Validating
        If SignatureDateTextBox.Text.Length > 0 Then
            Dim dt As Date

            If Not DateTime.TryParse(SignatureDateTextBox.Text, dt) Then
                MsgBox(GetTextLanguage("Please enter a valid date (mm/dd/yyyy)", "Debe entrar una fecha válida (MM/DD/AAAA)"), MsgBoxStyle.Exclamation, My.MySettings.Default.MsgBoxTitle)
                SignatureDateTextBox.SelectAll()
                e.Cancel = True
            Else
                SignatureDateTextBox.Text = dt.ToShortDateString
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same rules again for the corrected operation close date. Blank passes, invalid text keeps
    ''' focus, and valid text is normalised.
    ''' </summary>
    Private Sub OperationCloseDateCorrTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OperationCloseDateCorrTextBox.Validating
        If OperationCloseDateCorrTextBox.Text.Length > 0 Then
            Dim dt As Date

            If Not DateTime.TryParse(OperationCloseDateCorrTextBox.Text, dt) Then
                MsgBox(GetTextLanguage("Please enter a valid date (mm/dd/yyyy)", "Debe entrar una fecha válida (MM/DD/AAAA)"), MsgBoxStyle.Exclamation, My.MySettings.Default.MsgBoxTitle)
                OperationCloseDateCorrTextBox.SelectAll()
                e.Cancel = True
            Else
                OperationCloseDateCorrTextBox.Text = dt.ToShortDateString
            End If
        End If
    End Sub
    ''' <summary>
    ''' One handler serves every amount box listed in Handles, both original and corrected amounts.
    ''' A new amount box recalculates only after it is added to that list.
    ''' </summary>
    Private Sub NumericTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
             Handles AllowancesCorrNumericTextBox.Validating, _
                     SalActNo324NumericTextBox.Validating, _
                     SalActNo324CorrNumericTextBox.Validating, _
                     CommissionsCorrNumericTextBox.Validating, _
                     WagesCorrNumericTextBox.Validating, _
                     CostPensionAnnuityCorrNumericTextBox.Validating, _
                     SocSecTipsCorrNumericTextBox.Validating, _
                     MedTaxWithheldCorrNumericTextBox.Validating, _
                     MedWagesTipsCorrNumericTextBox.Validating, _
                     SocSecTaxWithheldCorrNumericTextBox.Validating, _
                     SocSecWagesCorrNumericTextBox.Validating, _
                     ContCODAPlansCorrNumericTextBox.Validating, _
                     RetirementFundCorrNumericTextBox.Validating, _
                     TaxWithheldCorrNumericTextBox.Validating, _
                     ReimbursedExpensesCorrNumericTextBox.Validating, _
                     TipsCorrNumericTextBox.Validating, _
                     UncMedTaxTipsCorrNumericTextBox.Validating, _
                     UncSocSecTaxTipsCorrNumericTextBox.Validating, _
                     F499R2W2HealthNumericTextBox.Validating, _
                     F499R2W2CharitableNumericTextBox.Validating, _
                     F499R2W2SavingsNumericTextBox.Validating, _
                     F499R2W2CharitableCorrNumericTextBox.Validating, _
                     F499R2W2CharitableDiffNumericTextBox.Validating, _
                     F499R2W2SavingsDiffNumericTextBox.Validating, _
                     F499R2W2SavingsCorrNumericTextBox.Validating, _
                     F499R2W2HealthDiffNumericTextBox.Validating, _
                     F499R2W2HealthCorrNumericTextBox.Validating
        ' Mono pushes the box's text to the row only after this handler: push it first.
        If CType(sender, Control).DataBindings("Text") IsNot Nothing Then CType(sender, Control).DataBindings("Text").WriteValue()
        ' Runs even for a box with no Text binding. In that case the row holds whatever the
        ' binding last wrote, or nothing.
        ComputeForm()
    End Sub
    ''' <summary>
    ''' Checking the box copies the row's stored SocialSecurityNo into the original-number box and
    ''' unlocks the corrected-number box. Unchecking clears the original box and locks the corrected
    ''' one again.
    ''' </summary>
    Private Sub SocSecIncorrFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SocSecIncorrFlagCheckBox.CheckedChanged
        Dim row As dsClientData.tblF499R2cW2cRow
        ' Current is cast to DataRowView before the branch, so a current row must exist even when
        ' the box is being unchecked.
        Dim rowView As DataRowView = CType(Me.tblF499R2cW2cBindingSource.Current, DataRowView)
        row = CType(rowView.Row, dsClientData.tblF499R2cW2cRow)
        If SocSecIncorrFlagCheckBox.Checked Then
            SocialSecurityNoMaskedTextBox.Text = row.SocialSecurityNo
            SocialSecurityNoCorrMaskedTextBox.ReadOnly = False
        Else
            SocialSecurityNoMaskedTextBox.Text = ""
            SocialSecurityNoCorrMaskedTextBox.ReadOnly = True
        End If
    End Sub
    ''' <summary>
    ''' Works like the Social Security flag. Checking shows the stored CompleteName and unlocks all
    ''' four corrected name boxes; unchecking clears CompleteName and locks the boxes.
    ''' </summary>
    Private Sub NameIncorrFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameIncorrFlagCheckBox.CheckedChanged
        Dim row As dsClientData.tblF499R2cW2cRow
        Dim rowView As DataRowView = CType(Me.tblF499R2cW2cBindingSource.Current, DataRowView)
        row = CType(rowView.Row, dsClientData.tblF499R2cW2cRow)
        If NameIncorrFlagCheckBox.Checked Then
            CompleteNameTextBox.Text = row.CompleteName
            ' These are the same four boxes that make up the name in the delete prompt. While they
            ' are locked, the prompt can still show whatever text they already hold.
            FirstNameCorrTextBox.ReadOnly = False
            MiddleNameCorrTextBox.ReadOnly = False
            LastFatherCorrTextBox.ReadOnly = False
            LastMotherCorrTextBox.ReadOnly = False
        Else
            CompleteNameTextBox.Text = ""
            FirstNameCorrTextBox.ReadOnly = True
            MiddleNameCorrTextBox.ReadOnly = True
            LastFatherCorrTextBox.ReadOnly = True
            LastMotherCorrTextBox.ReadOnly = True
        End If
    End Sub
    ''' <summary>
    ''' Only toggles read-only and writes the flag to the row. The pension amount is recalculated
    ''' later, when its box is validated.
    ''' </summary>
    Private Sub CostPensionAnnuityFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostPensionAnnuityFlagCheckBox.CheckedChanged
        CostPensionAnnuityCorrNumericTextBox.ReadOnly = Not CostPensionAnnuityFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
    End Sub
    ''' <summary>
    ''' Each amount flag unlocks its corrected box only while checked, then recalculates so totals
    ''' reflect the newly included or excluded line. Each flag (here and in the four boxes that do
    ''' not recalculate) pushes itself to the row first: Mono writes a check box's binding only when
    ''' the box is validated, never when the "All" box sets it, and ComputeForm reads the row back.
    ''' </summary>
    Private Sub WagesFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WagesFlagCheckBox.CheckedChanged
        ' ReadOnly is set first and the binding is written second, so the box is unlocked before
        ' ComputeForm runs.
        WagesCorrNumericTextBox.ReadOnly = Not WagesFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub CommissionsFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommissionsFlagCheckBox.CheckedChanged
        CommissionsCorrNumericTextBox.ReadOnly = Not CommissionsFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub AllowancesFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllowancesFlagCheckBox.CheckedChanged
        AllowancesCorrNumericTextBox.ReadOnly = Not AllowancesFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub TipsFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TipsFlagCheckBox.CheckedChanged
        TipsCorrNumericTextBox.ReadOnly = Not TipsFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub ReimbursedExpensesFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReimbursedExpensesFlagCheckBox.CheckedChanged
        ReimbursedExpensesCorrNumericTextBox.ReadOnly = Not ReimbursedExpensesFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub TaxWithheldFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxWithheldFlagCheckBox.CheckedChanged
        TaxWithheldCorrNumericTextBox.ReadOnly = Not TaxWithheldFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub RetirementFundFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetirementFundFlagCheckBox.CheckedChanged
        RetirementFundCorrNumericTextBox.ReadOnly = Not RetirementFundFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub ContCODAPlansFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContCODAPlansFlagCheckBox.CheckedChanged
        ContCODAPlansCorrNumericTextBox.ReadOnly = Not ContCODAPlansFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub SalActNo324FlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalActNo324FlagCheckBox.CheckedChanged
        SalActNo324CorrNumericTextBox.ReadOnly = Not SalActNo324FlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub SocSecWagesFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SocSecWagesFlagCheckBox.CheckedChanged
        SocSecWagesCorrNumericTextBox.ReadOnly = Not SocSecWagesFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub SocSecTaxWithheldFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SocSecTaxWithheldFlagCheckBox.CheckedChanged
        SocSecTaxWithheldCorrNumericTextBox.ReadOnly = Not SocSecTaxWithheldFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub MedWagesTipsFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedWagesTipsFlagCheckBox.CheckedChanged
        MedWagesTipsCorrNumericTextBox.ReadOnly = Not MedWagesTipsFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub MedTaxWithheldFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedTaxWithheldFlagCheckBox.CheckedChanged
        MedTaxWithheldCorrNumericTextBox.ReadOnly = Not MedTaxWithheldFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub SocSecTipsFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SocSecTipsFlagCheckBox.CheckedChanged
        SocSecTipsCorrNumericTextBox.ReadOnly = Not SocSecTipsFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub UncSocSecTaxTipsFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UncSocSecTaxTipsFlagCheckBox.CheckedChanged
        UncSocSecTaxTipsCorrNumericTextBox.ReadOnly = Not UncSocSecTaxTipsFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    Private Sub UncMedTaxTipsFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UncMedTaxTipsFlagCheckBox.CheckedChanged
        UncMedTaxTipsCorrNumericTextBox.ReadOnly = Not UncMedTaxTipsFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
        ComputeForm()
    End Sub
    ''' <summary>
    ''' Setting Checked on each flag runs that flag's own CheckedChanged handler, but only for flags
    ''' whose value actually changes. Starting with all flags clear, checking All unlocks 20 boxes
    ''' and runs ComputeForm 16 times, once for each recalculating flag.
    ''' </summary>
    Private Sub chkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAll.CheckedChanged
        If chkAll.Checked Then
            ' The pension flag is set first. Its value is already in the row before the wage flags
            ' start their recalculations.
            CostPensionAnnuityFlagCheckBox.Checked = True
            WagesFlagCheckBox.Checked = True
            WagesFlagCheckBox.Checked = True
            CommissionsFlagCheckBox.Checked = True
            CommissionsFlagCheckBox.Checked = True
            AllowancesFlagCheckBox.Checked = True
            AllowancesFlagCheckBox.Checked = True
            TipsFlagCheckBox.Checked = True
            TipsFlagCheckBox.Checked = True
            ReimbursedExpensesFlagCheckBox.Checked = True
            ReimbursedExpensesFlagCheckBox.Checked = True
            TaxWithheldFlagCheckBox.Checked = True
            TaxWithheldFlagCheckBox.Checked = True
            RetirementFundFlagCheckBox.Checked = True
            RetirementFundFlagCheckBox.Checked = True
            ContCODAPlansFlagCheckBox.Checked = True
            ContCODAPlansFlagCheckBox.Checked = True
            SalActNo324FlagCheckBox.Checked = True
            SalActNo324FlagCheckBox.Checked = True
            SocSecWagesFlagCheckBox.Checked = True
            SocSecWagesFlagCheckBox.Checked = True
            SocSecTaxWithheldFlagCheckBox.Checked = True
            SocSecTaxWithheldFlagCheckBox.Checked = True
            MedWagesTipsFlagCheckBox.Checked = True
            MedWagesTipsFlagCheckBox.Checked = True
            MedTaxWithheldFlagCheckBox.Checked = True
            MedTaxWithheldFlagCheckBox.Checked = True
            SocSecTipsFlagCheckBox.Checked = True
            SocSecTipsFlagCheckBox.Checked = True
            UncSocSecTaxTipsFlagCheckBox.Checked = True
            UncSocSecTaxTipsFlagCheckBox.Checked = True
            UncMedTaxTipsFlagCheckBox.Checked = True
            UncMedTaxTipsFlagCheckBox.Checked = True
            ' The three F499R2W2 flags come last and do not recalculate, so the total from the
            ' last tip flag is the final one.
            F499R2W2SavingsFlagCheckBox.Checked = True
            F499R2W2HealthFlagCheckBox.Checked = True
            F499R2W2CharitableFlagCheckBox.Checked = True
        Else
            ' Clearing All unchecks and locks every flag in the same order. The corrected amounts
            ' stay in the row, but each changed recalculating flag runs ComputeForm again.
            CostPensionAnnuityFlagCheckBox.Checked = False
            WagesFlagCheckBox.Checked = False
            WagesFlagCheckBox.Checked = False
            CommissionsFlagCheckBox.Checked = False
            CommissionsFlagCheckBox.Checked = False
            AllowancesFlagCheckBox.Checked = False
            AllowancesFlagCheckBox.Checked = False
            TipsFlagCheckBox.Checked = False
            TipsFlagCheckBox.Checked = False
            ReimbursedExpensesFlagCheckBox.Checked = False
            ReimbursedExpensesFlagCheckBox.Checked = False
            TaxWithheldFlagCheckBox.Checked = False
            TaxWithheldFlagCheckBox.Checked = False
            RetirementFundFlagCheckBox.Checked = False
            RetirementFundFlagCheckBox.Checked = False
            ContCODAPlansFlagCheckBox.Checked = False
            ContCODAPlansFlagCheckBox.Checked = False
            SalActNo324FlagCheckBox.Checked = False
            SalActNo324FlagCheckBox.Checked = False
            SocSecWagesFlagCheckBox.Checked = False
            SocSecWagesFlagCheckBox.Checked = False
            SocSecTaxWithheldFlagCheckBox.Checked = False
            SocSecTaxWithheldFlagCheckBox.Checked = False
            MedWagesTipsFlagCheckBox.Checked = False
            MedWagesTipsFlagCheckBox.Checked = False
            MedTaxWithheldFlagCheckBox.Checked = False
            MedTaxWithheldFlagCheckBox.Checked = False
            SocSecTipsFlagCheckBox.Checked = False
            SocSecTipsFlagCheckBox.Checked = False
            UncSocSecTaxTipsFlagCheckBox.Checked = False
            UncSocSecTaxTipsFlagCheckBox.Checked = False
            UncMedTaxTipsFlagCheckBox.Checked = False
            UncMedTaxTipsFlagCheckBox.Checked = False
            F499R2W2SavingsFlagCheckBox.Checked = False
            F499R2W2HealthFlagCheckBox.Checked = False
            F499R2W2CharitableFlagCheckBox.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Health, charitable and savings flags only lock or unlock their corrected box and write their
    ''' own state. Their amount boxes recalculate through the shared amount validator.
    ''' </summary>
    Private Sub F499R2W2HealthFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F499R2W2HealthFlagCheckBox.CheckedChanged
        F499R2W2HealthCorrNumericTextBox.ReadOnly = Not F499R2W2HealthFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
    End Sub
    Private Sub F499R2W2CharitableFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F499R2W2CharitableFlagCheckBox.CheckedChanged
        F499R2W2CharitableCorrNumericTextBox.ReadOnly = Not F499R2W2CharitableFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
    End Sub
    Private Sub F499R2W2SavingsFlagCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F499R2W2SavingsFlagCheckBox.CheckedChanged
        F499R2W2SavingsCorrNumericTextBox.ReadOnly = Not F499R2W2SavingsFlagCheckBox.Checked
        CType(sender, Control).DataBindings("Checked").WriteValue()
    End Sub
    ''' <summary>
    ''' The report reads fresh data from the database, not the on-screen dataset. For that reason
    ''' SaveData must succeed first; if it returns False, nothing is printed.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim rptPrintpdf As New Printpdf
        If SaveData() Then
            ' A new dataset is filled using the shared Connection. tblBasicInfo is filled by
            ' EntityID, and the report table holds only this form's row, selected by
            ' theF499R2cW2cID.
            Dim rptDS As New dsClientData
            Dim rptTableAdapter_F499R2cW2c As New dsClientDataTableAdapters.tblF499R2cW2c_rptTableAdapter
            Dim rptTableAdapter_BasicInfo As New dsClientDataTableAdapters.tblBasicInfoTableAdapter

            rptTableAdapter_BasicInfo.Connection = Connection
            rptTableAdapter_BasicInfo.Fill(rptDS.tblBasicInfo, EntityID)
            rptTableAdapter_F499R2cW2c.Connection = Connection
            rptTableAdapter_F499R2cW2c.FillByFormID(rptDS.tblF499R2cW2c_rpt, theF499R2cW2cID)
            ' Print receives the whole dataset, so both tables must be filled before this call.
            rptPrintpdf.Print(rptDS)
        End If
    End Sub
End Class
