Imports GarmeVel
Imports GarmeVel.PluginInterface3
Imports Xunit

Public Module Ui
    ''' <summary>Runs a button's or menu item's Click handler (PerformClick depends on Mono having mapped the window).</summary>
    Public Sub Click(ByVal target As Object, ByVal handler As String)
        ' The handler is looked up among the target type's non-public instance methods and called
        ' with Nothing as sender. A Public handler, or a misspelled name, makes GetMethod return
        ' Nothing, so Invoke fails with a NullReferenceException. A handler that reads its sender
        ' gets Nothing.
        target.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {Nothing, EventArgs.Empty})
    End Sub
End Module

''' <summary>One test per job, through the plugin's own code on a company file; then the rules.</summary>
Public Class JobTests

    ''' <summary>
    ''' This repeats the host's discovery step on the plugin assembly: it scans exported types for
    ''' the IIELReturn interface.
    ''' </summary>
    <Fact>
    Public Sub Registers_AsTheF4807CPlugin()
        ' What the host's FindPlugins does: every public IIELReturn class of the assembly.
        Dim found = GetType(GarmeVel.PluginInterface3.Plugin).Assembly.GetExportedTypes().Where(Function(t) GetType(IIELReturn).IsAssignableFrom(t)).ToList()
        ' Exactly one exported IIELReturn type is allowed; a second one would make discovery
        ' ambiguous.
        Assert.Single(found)
        ' The found type is created with its parameterless constructor, so the type must keep one
        ' for the host to load it.
        Assert.Equal(IELReturnTypeEnum.F4807C, CType(Activator.CreateInstance(found(0)), IIELReturn).ReturnType)
    End Sub

    ''' <summary>
    ''' Two originals and one correction made for the first. The list's grid table holds both kinds,
    ''' told apart by OrigAmend: 1 for an original, 2 for a correction.
    ''' </summary>
    <Fact>
    Public Sub List_ShowsOriginalsAndCorrections()
        Using f As New F4807CFile
            Dim id = f.AddForm("581234567")
            f.AddForm("581234568", "ANA LOPEZ")
            ' PayeeID 1 is taken to be the first form's payee, the first row inserted into
            ' tblPayees in this fresh file.
            f.Sql("INSERT INTO tblF4807Cc (F4807CID, PayeeID, Name, SocialSecurityNo, BankAcctNumber, ControlNumber) VALUES (" & id & ", 1, 'JUAN DEL PUEBLO', '581234567', '', '000000101');")
            ' The control is never shown or added to the container. Its dataset is read straight
            ' away, so the list must already be filled when RelatedControl returns it.
            Dim nav = CType(f.Plugin.RelatedControl(f.TaxReturn), NavigationControl)
            Dim rows = nav.DsClientData.tblF4807CGridView
            Assert.Equal(2, rows.Select("OrigAmend = 1").Length)
            ' The correction's row carries its ControlNumber in the grid table's ControlNo column.
            Assert.Equal("000000101", rows.Select("OrigAmend = 2").Single()("ControlNo"))
        End Using
    End Sub

    Private Shared Sub Fill(ByVal frm As frmF4807C, ByVal ssn As String)
        frm.SocialSecurityNoMaskedTextBox.Text = ssn
        frm.NameTextBox.Text = "JUAN DEL PUEBLO"
        frm.PayeeAddress1TextBox.Text = "CALLE LUNA 1"
        frm.PayeeCityTextBox.Text = "SAN JUAN"
        frm.PayeeStateTextBox.Text = "PR"
        frm.PayeeZipMaskedTextBox.Text = "00901"
        frm.rblTotal.Checked = True
        frm.rblPrivate.Checked = True
        frm.optA.Checked = True
        frm.Paid13NumericTextBox.Value = 1000D
        frm.Paid4NumericTextBox.Value = 200D
        frm.Paid14ANumericTextBox.Value = 10D
        frm.Paid14BNumericTextBox.Value = 5D
        ' Leave ends the fill, so every value is already on the bound row. A box changed after
        ' Fill reaches the row only through the save itself.
        Leave(frm)
    End Sub

    ''' <summary>Leaving each box, as the user does: validates it and writes it to the bound row.</summary>
    Private Shared Sub Leave(ByVal frm As Control)
        ' ValidationConstraints.None validates every child, whatever its visibility or tab stop.
        ' The cast needs a ContainerControl: a plain Control throws, so callers pass the editor
        ' forms.
        CType(frm, ContainerControl).ValidateChildren(ValidationConstraints.None)
        WriteBindings(frm)
    End Sub

    ''' <summary>
    ''' Walks the control tree depth-first and pushes each binding's current control value into its
    ''' data source. This covers boxes whose bindings have not updated yet.
    ''' </summary>
    Private Shared Sub WriteBindings(ByVal c As Control)
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
        For Each child As Control In c.Controls
            WriteBindings(child)
        Next
    End Sub

    ''' <summary>
    ''' The new form is added to the host container, as the plugin shows editors there, before it is
    ''' filled and saved.
    ''' </summary>
    <Fact>
    Public Sub NewForm_SavesComputesTotalsAndReopens()
        Using f As New F4807CFile
            Dim frm As New frmF4807C(f.TaxReturn)
            f.Container.Controls.Add(frm)
            Fill(frm, "581234567")
            frm.rblGovernment.Checked = True ' the plan changed last, with no validation after it
            Click(frm, "btnSave_Click")
            ' Saving the new form creates the payee once, matched by its social security number.
            Assert.Equal(1L, CLng(f.Scalar("SELECT COUNT(*) FROM tblPayees WHERE SocialSecurityNo = '581234567'")))
            ' The government choice made after Leave is what gets stored. So btnSave_Click itself
            ' must push pending radio-button values to the row.
            Assert.Equal(1L, CLng(f.Scalar("SELECT optPlan FROM tblF4807C")))
            ' There is only one form in the file, so the scalar without a WHERE clause is its ID.
            Dim id = CInt(f.Scalar("SELECT F4807CID FROM tblF4807C"))
            ' Line 12 and 15E are the sum of 15A-15D.
            Assert.Equal(15D, CDec(f.Scalar("SELECT Paid12 FROM tblF4807C")))
            Assert.Equal(15D, CDec(f.Scalar("SELECT Paid15E FROM tblF4807C")))
            Assert.Equal("A", f.Scalar("SELECT DistributionCode FROM tblF4807C"))
            ' Reopen with the payee's second bank account (the combo shows it, not the first), edit and save again.
            f.Sql("INSERT INTO tblPayeesAccts (PayeeID, AcctNumber) VALUES (1, '999'), (1, '12345'); UPDATE tblF4807C SET AccountID = last_insert_rowid();")
            ' The two-argument constructor opens the stored form by its ID instead of a blank one.
            Dim again As New frmF4807C(f.TaxReturn, id)
            f.Container.Controls.Add(again)
            Assert.Equal("JUAN DEL PUEBLO", again.NameTextBox.Text)
            again.Paid13NumericTextBox.Value = 2000D
            again.Paid4NumericTextBox.Value = 400D
            ' The new amounts go through Leave so they are validated and written before the second
            ' save.
            Leave(again)
            Click(again, "btnSave_Click")
            Assert.Equal(2000D, CDec(f.Scalar("SELECT Paid13 FROM tblF4807C WHERE F4807CID = " & id)))
            ' The join confirms the save kept AccountID on the second account. Resetting the combo
            ' to the first account would give '999' here.
            Assert.Equal("12345", f.Scalar("SELECT AcctNumber FROM tblF4807C INNER JOIN tblPayeesAccts ON AccountID = AcctID"))
        End Using
    End Sub

    ''' <summary>Line 3 typed under Annuity, then Total chosen: the 0 the form puts on line 3 is what is saved.</summary>
    <Fact>
    Public Sub TotalDistribution_SavesLine3AsZero()
        Using f As New F4807CFile
            Dim frm As New frmF4807C(f.TaxReturn)
            f.Container.Controls.Add(frm)
            Fill(frm, "581234567")
            frm.rblAnnuity.Checked = True
            frm.Paid3NumericTextBox.Value = 500D
            Leave(frm)
            frm.rblTotal.Checked = True
            Click(frm, "btnSave_Click")
            Assert.Equal(0D, CDec(f.Scalar("SELECT Paid3 FROM tblF4807C")))
        End Using
    End Sub

    ''' <summary>Cancel on a new form asks once whether to save; No closes the editor.</summary>
    <Fact>
    Public Sub Cancel_AsksOnce()
        Using f As New F4807CFile
            ' The timer answers No to the save question, so cancelling discards the new form.
            f.Answer = DialogResult.No
            f.Window.Controls.Add(New TextBox) ' where the focus goes once the editor is closed
            Dim frm As New frmF4807C(f.TaxReturn)
            ' The editor is placed through OpenaForm instead of being added by hand. The final
            ' assertion expects the container to be empty once cancelling closes it.
            OpenaForm(f.TaxReturn, frm)
            ' Pumping messages once lets the opened editor be created and laid out, so it can take
            ' the focus.
            Application.DoEvents()
            frm.Controls.Find("NameTextBox", True).Single().Focus()
            ' This checks the precondition: cancelling must start from an editor that holds the
            ' focus.
            Assert.True(frm.ContainsFocus)
            Click(frm, "btnCancel_Click")
            ' About 400 ms of message pumping gives the 100 ms timer time to answer the box and
            ' lets the close finish.
            For i = 1 To 20
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Next
            ' Exactly one save question may appear. A second prompt, for instance from the focus
            ' leaving the editor as it closes, would fail this assertion.
            Assert.Single(f.Messages, Function(m) m.Contains("guardar los cambios"))
            Assert.Empty(f.Container.Controls)
        End Using
    End Sub

    ''' <summary>
    ''' A new form whose withholding is below the rate expected on its taxable amount must be
    ''' refused.
    ''' </summary>
    <Fact>
    Public Sub NewForm_WithholdingBelowRate_IsNotSaved()
        Using f As New F4807CFile
            Dim frm As New frmF4807C(f.TaxReturn)
            f.Container.Controls.Add(frm)
            Fill(frm, "581234567")
            ' 150 on 1000 is 15%, below Fill's 20%. It is set without Leave, so the save must read
            ' the pending value.
            frm.Paid4NumericTextBox.Value = 150D
            Click(frm, "btnSave_Click")
            ' Zero rows: the refusal stops the whole save, not only the amount.
            Assert.Equal(0L, CLng(f.Scalar("SELECT COUNT(*) FROM tblF4807C")))
        End Using
    End Sub

    ''' <summary>
    ''' One filed form (EFiled -1) and one open form. Delete is clicked on each in turn. Any
    ''' confirmation is answered Yes by the fixture's timer while the modal box pumps messages.
    ''' </summary>
    <Fact>
    Public Sub Delete_IsRefusedOnceFiled()
        Using f As New F4807CFile
            Dim filed = f.AddForm("581234567", filed:=-1)
            Dim open = f.AddForm("581234568", "ANA LOPEZ")
            For Each id In {filed, open}
                Dim frm As New frmF4807C(f.TaxReturn, id)
                f.Container.Controls.Add(frm)
                Click(frm, "btnDelete_Click")
            Next
            ' Only the filed form survives, so the refusal depends on EFiled and not on the order
            ' of the clicks.
            Assert.Equal(CLng(filed), CLng(f.Scalar("SELECT F4807CID FROM tblF4807C")))
        End Using
    End Sub

    ''' <summary>A form edited and then deleted is gone, with no offer to save it.</summary>
    <Fact>
    Public Sub Delete_WithEditsIsNotSaved()
        Using f As New F4807CFile
            Using frm As New frmF4807C(f.TaxReturn, f.AddForm("581234567"))
                f.Container.Controls.Add(frm)
                frm.Paid13NumericTextBox.Value = 2000D
                frm.Paid13NumericTextBox.DataBindings("Text").WriteValue() ' the edit still pending on the row
                Click(frm, "btnDelete_Click")
                ' The row is gone even though an edit was pending on it when Delete was clicked.
                Assert.Equal(0L, CLng(f.Scalar("SELECT COUNT(*) FROM tblF4807C")))
                ' Both the Spanish and the English wording of the save prompt are checked, so the
                ' test holds in either language.
                Assert.DoesNotContain(f.Messages, Function(m) m.Contains("guardar los cambios") OrElse m.Contains("save changes"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ExportToExcel_WritesTheFormsOnTheLayout()
        ' The workbook goes under DataPath, which the fixture deletes on Dispose.
        Using f As New F4807CFile
            f.AddForm("581234567")
            Dim xls = IO.Path.Combine(f.DataPath, "export.xls")
            Assert.True(CType(f.Plugin.RelatedControl(f.TaxReturn), NavigationControl).ExportToExcel(xls))
            ' Reading the file's bytes as ASCII finds the social security number only if it is
            ' stored as plain text in the workbook.
            Assert.Contains("581234567", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(xls)))
        End Using
    End Sub

    ''' <summary>
    ''' The control range starts at 100 with ControlMax 100, so the one form gets the range's first
    ''' number during generation.
    ''' </summary>
    <Fact>
    Public Sub GetElectronicFileData4806X_GivesTheRecordsAndMarksFiled()
        Using f As New F4807CFile
            f.AddForm("581234567")
            f.Sql("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('480.7C', '100', '199', '100', 1);")
            Dim f4807c As String = Nothing, f4805 As String = Nothing
            ' The out arguments f4807c and f4805 receive the form records and the summary text.
            ' The call returns True on success.
            Assert.True(f.Plugin.GetElectronicFileData4806X(f.TaxReturn, False, False, False, False, Nothing, Nothing, Nothing, f4807c, f4805))
            ' Records are separated by CRLF, and empty entries are dropped. Single requires
            ' exactly one record for the one form.
            Dim record = f4807c.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Single()
            ' Every record is fixed-width, 2500 characters long.
            Assert.Equal(2500, record.Length)
            ' The control number appears zero-padded to nine digits.
            Assert.Contains("000000100", record)
            Assert.Contains("581234567", record)
            ' The form's distribution code A is expected at zero-based index 526 of the record.
            Assert.Equal("A", record.Substring(526, 1))
            ' For the single form, the ten characters from index 158 of the summary text must read
            ' 1, zero-padded.
            Assert.Equal("0000000001", f4805.Substring(158, 10))
            ' Generating the file marks the form as filed.
            Assert.True(CBool(f.Scalar("SELECT EFiled FROM tblF4807C")))
        End Using
    End Sub

    ''' <summary>After the list reloads under IEL (its menu items hidden) the Print menu lies clear of Add.</summary>
    <Fact>
    Public Sub PrintMenuClearOfAddAfterReload()
        ' The list is docked left at the host's width so the tool strip wraps as it would in the
        ' host.
        Using f As New F4807CFile
            f.AddForm("581234567")
            Dim nav = CType(f.Plugin.RelatedControl(f.TaxReturn), NavigationControl)
            nav.Dock = DockStyle.Left
            nav.Width = 300 ' as wide as the host shows it
            f.Container.Controls.Add(nav)
            ' LoadData is private and is invoked directly to force the reload that re-lays out the
            ' strip.
            nav.GetType().GetMethod("LoadData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(nav, Nothing)
            ' The two buttons' bounds must not overlap after the reload.
            Assert.False(nav.PrintStripButton1.Bounds.IntersectsWith(nav.AddButton.Bounds))
        End Using
    End Sub
End Class

''' <summary>The list's other jobs: corrections, import, control numbers.</summary>
Public Class ListJobTests

    <Fact>
    Public Sub Correction_IsAddedForFiledOriginalsOnly()
        ' The fixture opens the company under the corrections form type, so the list starts on
        ' corrections.
        Using f As New F4807CFile(IELTaxReturn.SelectedFormTypeEnum.F4807Cc)
            Dim filed = f.AddForm("581234567", filed:=-1)
            f.AddForm("581234568", "ANA LOPEZ")
            Dim pick As New frmPayeeSelectCorr(f.TaxReturn)
            ' The picker offers only originals without a correction. Of the two forms, only the
            ' filed one qualifies.
            Assert.Equal(1, pick.DsClientData.tblF4807C_NoCorr.Count)
            pick.Show()
            ' The tick is left in the grid's edit, as Mono leaves the last one clicked.
            pick.TblPayeesDataGridView.CurrentCell = pick.TblPayeesDataGridView(pick.optSelect.Index, 0)
            ' BeginEdit(False) opens the check-box cell's editor without selecting text. The tick
            ' is set on the editing cell and marked dirty but never committed, so btnAdd_Click
            ' must commit it itself.
            pick.TblPayeesDataGridView.BeginEdit(False)
            CType(pick.TblPayeesDataGridView.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True
            pick.TblPayeesDataGridView.NotifyCurrentCellDirty(True)
            Click(pick, "btnAdd_Click")
            ' The correction is tied to the filed original's ID.
            Assert.Equal(CLng(filed), CLng(f.Scalar("SELECT F4807CID FROM tblF4807Cc")))
            Assert.Equal(1000D, CDec(f.Scalar("SELECT Paid13 FROM tblF4807Cc")))
            ' Printed from its editor (the report reads tblF4807Cc.AccountID).
            Dim corr As New frmF4807Cc(f.TaxReturn, CInt(f.Scalar("SELECT F4807CcID FROM tblF4807Cc")))
            f.Container.Controls.Add(corr)
            Click(corr, "btnPrint_Click")
            ' The report preview, titled F480.7C, is still open here. The fixture's timer closes
            ' previews only on a later tick.
            Assert.Contains(Application.OpenForms.Cast(Of Form), Function(x) x.Text = "F480.7C")
            Assert.Equal(Today.ToShortDateString, f.Scalar("SELECT AmendedDate FROM tblF4807Cc")) ' saved with the print
            ' The corrections choice opens the list on the corrections, whose Add is the picker's.
            Dim nav = CType(f.Plugin.RelatedControl(f.TaxReturn), NavigationControl)
            f.Container.Controls.Add(nav)
            ' "Yc" is the combo value the list uses for corrections.
            Assert.Equal("Yc", CStr(nav.cmbFormType.SelectedValue))
            Assert.Equal(1, nav.FormsDataGridView.RowCount)
            ' With the corrections shown, only the correction Add button is available. The
            ' non-short-circuit And evaluates both buttons.
            Assert.True(nav.AddCorrButton.Available And Not nav.AddButton.Available)
        End Using
    End Sub

    ''' <summary>Under the withholding host a correction prints its three copies (the print reads tblF4807Cc.AccountID).</summary>
    <Fact>
    Public Sub WithholdingHost_PrintsTheCorrectionsCopies()
        Using f As New F4807CFile
            ' This uses a separate host, data file and plugin instance (Withholder) from the
            ' company file the fixture opened.
            Dim tr = f.Withholding()
            Assert.True(tr.GetData.ExecuteSQLStatement("INSERT INTO tblPayees (EntityID, Name, SocialSecurityNo) VALUES (1, 'ANA LOPEZ', '581234567')"))
            Assert.True(tr.GetData.ExecuteSQLStatement("INSERT INTO tblF4807C (EntityID, PayeeID, EFiled) VALUES (1, 1, -1)"))
            ' The correction refers to the original and payee just inserted, both with ID 1 in the
            ' blank file.
            Assert.True(tr.GetData.ExecuteSQLStatement("INSERT INTO tblF4807Cc (F4807CID, PayeeID, Name, SocialSecurityNo, TypeOfBusiness) VALUES (1, 1, 'ANA LOPEZ', '581234567', 0)"))
            Dim nav = CType(f.Withholder.RelatedControl(tr), NavigationControl)
            f.Container.Controls.Add(nav)
            ' The list is switched to corrections before the row is ticked, so the tick lands on
            ' the correction.
            nav.cmbFormType.SelectedValue = "Yc"
            nav.FormsDataGridView(nav.optSelected.Index, 0).Value = True
            For Each copy In {"PrintHaciendasCopyToolStripMenuItem_Click", "PrintEmployersCopyToolStripMenuItem_Click", "btnPrint_Click"}
                ' Messages logged before this copy are skipped, so each copy must produce its own
                ' preview.
                Dim before = f.Messages.Count
                Click(nav, copy)
                For i = 1 To 10 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next ' its preview is shown and closed
                Assert.Contains("Report: F480.7C", f.Messages.Skip(before))
            Next
            ' The fixture's Dispose closes only its own Connection before deleting DataPath, which
            ' holds this data file. So this file is closed here.
            tr.CloseConnection()
        End Using
    End Sub

    ''' <summary>Under the withholding host (its Duplicate and Amended rows shown) both editors show every payee box whole.</summary>
    <Fact>
    Public Sub WithholdingHost_EditorsShowEveryPayeeBox()
        Using f As New F4807CFile
            Dim tr = f.Withholding()
            ' A bare correction row with ID 1 is enough for the correction editor to open.
            Assert.True(tr.GetData.ExecuteSQLStatement("INSERT INTO tblF4807Cc (F4807CID, PayeeID, TypeOfBusiness) VALUES (1, 1, 0)"))
            For Each frm As Control In {New frmF4807C(tr), New frmF4807Cc(tr, 1)}
                f.Container.Controls.Add(frm)
                Dim panel = frm.Controls.Find("CollapsablePanel_PayeeInfo", True).Single()
                ' The visible area is the panel's display rectangle clipped to its first child's
                ' bounds, both in screen coordinates.
                Dim shown = Rectangle.Intersect(panel.RectangleToScreen(panel.DisplayRectangle), panel.RectangleToScreen(panel.Controls(0).Bounds))
                Dim boxes = panel.Controls(0).Controls.Cast(Of Control)
                ' The boxes checked are the first child's direct children plus the children of any
                ' TableLayoutPanel among them. Only visible ones count, and deeper nesting is not
                ' walked.
                For Each box In boxes.Concat(boxes.OfType(Of TableLayoutPanel).SelectMany(Function(c) c.Controls.Cast(Of Control))).Where(Function(c) c.Visible)
                    ' Each box must lie wholly inside the visible area. The failure message names
                    ' the form and the box.
                    Assert.True(shown.Contains(box.Parent.RectangleToScreen(box.Bounds)), frm.Name & "." & box.Name)
                Next
                ' Each editor is removed before the next one is added, so the two never share the
                ' container.
                f.Container.Controls.Remove(frm)
            Next
            tr.CloseConnection()
        End Using
    End Sub

    ''' <summary>Of two accounts, one deleted in Bank Accounts, the Save keeps the other only (not the grid's empty new row).</summary>
    <Fact>
    Public Sub BankAccounts_SaveKeepsWhatTheUserKept()
        Using f As New F4807CFile
            f.AddForm("581234567")
            ' Two stored accounts, 111 and 222, for the form's payee.
            f.Sql("INSERT INTO tblPayeesAccts (PayeeID, AcctNumber) VALUES (1, '111'), (1, '222');")
            Using frm As New frmBankAccounts(f.TaxReturn, 1)
                frm.Show()
                Dim grid = frm.TblPayeesAcctsDataGridView
                grid.CurrentCell = grid(0, 2) ' on the new row, where Mono's grid adds an empty account
                CType(frm.TblPayeesAcctsBindingSource.AddNew(), DataRowView)("AcctNumber") = "333" ' typed, still pending when the delete moves off it
                grid.ClearSelection()
                ' Only the first row, account 111, is selected for the delete.
                grid.Rows(0).Selected = True
                ' ProcessDeleteKey is the grid's handling of the Delete key and removes the
                ' selected rows. It runs while the typed 333 is still pending.
                GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {Keys.Delete})
                Click(frm, "btnSave_Click")
                ' 111 is gone and the pending 333 is kept. A saved empty new row would add 'none'
                ' through the COALESCE.
                Assert.Equal("222,333", f.Scalar("SELECT GROUP_CONCAT(COALESCE(AcctNumber, 'none')) FROM tblPayeesAccts"))
            End Using
        End Using
    End Sub

    ''' <summary>Two accounts typed in the grid, the second still in the cell editor when Save is clicked (no Enter): both are stored.</summary>
    <Fact>
    Public Sub BankAccounts_SaveTakesTheAccountBeingTyped()
        Using f As New F4807CFile
            f.AddForm("581234567")
            Using frm As New frmBankAccounts(f.TaxReturn, 1)
                frm.Show()
                Dim grid = frm.TblPayeesAcctsDataGridView
                ' The last row is the grid's new row, where a new account is typed.
                grid.CurrentCell = grid(0, grid.RowCount - 1)
                grid.BeginEdit(True)
                grid.EditingControl.Text = "ACC-1"
                ' The Enter key commits ACC-1 and moves the current cell down to the next new row.
                GetType(DataGridView).GetMethod("ProcessEnterKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {Keys.Enter})
                grid.BeginEdit(True)
                grid.EditingControl.Text = "ACC-2"
                ' ACC-2 is still in the cell editor, so btnSave_Click must end the edit before
                ' saving.
                Click(frm, "btnSave_Click")
                ' The COALESCE turns an empty table into 'none', so a save that stored nothing
                ' fails with a readable value.
                Assert.Equal("ACC-1,ACC-2", f.Scalar("SELECT COALESCE(GROUP_CONCAT(AcctNumber), 'none') FROM tblPayeesAccts"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Import_AddsValidRowsAndReportsTheOthers()
        Using f As New F4807CFile
            Dim nav = CType(f.Plugin.RelatedControl(f.TaxReturn), NavigationControl)
            Dim data As New dsImport.F4807CImportLayoutDataTable
            ' Two rows: the zip 00901 row is valid, and the zip 9 row, with another social
            ' security number, must be rejected.
            For Each zip In {"00901", "9"}
                Dim r = data.NewF4807CImportLayoutRow()
                r.SocialSecurityNo = If(zip = "9", "581234568", "581234567") : r.Name = "JUAN DEL PUEBLO" : r.PayeeAddress1 = "CALLE LUNA 1"
                r.PayeeCity = "SAN JUAN" : r.PayeeState = "PR" : r.PayeeZipCode = zip : r.BankAccountNumber = "12345"
                ' A lowercase a and line amounts of 10 and 5 are given. The stored form is
                ' expected to carry the code A and 15 on both Paid12 and Paid15E.
                r.TypeOfFormDist = "L" : r.TypeOfPlan = "P" : r.DistributionCode = "a" : r.Paid13 = "1000" : r.Paid4 = "200" : r.Paid15A = "10" : r.Paid15B = "5"
                data.AddF4807CImportLayoutRow(r)
            Next
            ' ProcessImportData is private and is called directly with the layout table, skipping
            ' the file dialog.
            nav.GetType().GetMethod("ProcessImportData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(nav, {data, 0})
            ' Only the valid row is imported, so the single-value query reads that form and its
            ' new account.
            Assert.Equal("A|15|15|12345|2", f.Scalar("SELECT DistributionCode || '|' || Paid12 || '|' || Paid15E || '|' || AcctNumber || '|' || optPlan FROM tblF4807C INNER JOIN tblPayeesAccts ON AccountID = AcctID"))
            ' The import log counts only the row actually added.
            Assert.Equal(1L, CLng(f.Scalar("SELECT ImportCount FROM tblImportLog")))
            ' The rejected row is reported in a preview, which the timer logs and closes.
            Assert.Contains(f.Messages, Function(m) m.StartsWith("Report:"))
        End Using
    End Sub

    <Fact>
    Public Sub ImportDuplicate_ReplaceKeepsTheLine15Totals()
        Using f As New F4807CFile
            f.AddForm("581234567")
            Dim data As New dsImport.F4807CImportLayoutDataTable
            Dim r = data.NewF4807CImportLayoutRow()
            ' Every column starts as "0", so no field is left null before the ones under test are
            ' set.
            For Each c As DataColumn In data.Columns : r(c) = "0" : Next
            r.SocialSecurityNo = "581234567" : r.Name = "JUAN DEL PUEBLO" : r.BankAccountNumber = "" : r.TypeOfFormDist = "L" : r.TypeOfPlan = "P" : r.DistributionCode = "A" : r.Paid15A = "10" : r.Paid15B = "5"
            data.AddF4807CImportLayoutRow(r)
            Dim frm As New frmImportMatchEmployees(f.TaxReturn, 1, data)
            frm.Show()
            Click(frm, "btnContinue_Click")
            Assert.Equal("15|15", f.Scalar("SELECT Paid12 || '|' || Paid15E FROM tblF4807C"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteBlanks_RemovesOnlyUnfiledZeroForms()
        Using f As New F4807CFile
            f.AddForm("581234567")
            Dim blank = f.AddForm("581234568", "ANA LOPEZ")
            Dim filedBlank = f.AddForm("581234569", "BETO", filed:=-1)
            ' The IDs increase with each AddForm, so this zeroes the second and third forms and
            ' leaves the first one's amounts alone.
            f.Sql("UPDATE tblF4807C SET Paid1 = 0, Paid4 = 0, Paid13 = 0 WHERE F4807CID >= " & blank & ";")
            ' The menu handler is run on the list control returned by RelatedControl, without
            ' showing it.
            Click(f.Plugin.RelatedControl(f.TaxReturn), "DeleteBlankToolStripMenuItem_Click")
            Assert.Equal(0L, CLng(f.Scalar("SELECT COUNT(*) FROM tblF4807C WHERE F4807CID = " & blank)))
            ' The filed zero form and the first form remain: only unfiled forms with zero amounts
            ' are deleted.
            Assert.Equal(2L, CLng(f.Scalar("SELECT COUNT(*) FROM tblF4807C")))
        End Using
    End Sub

    <Fact>
    Public Sub ControlNumberRanges_AreTypedCellByCell()
        Using f As New F4807CFile
            Dim ranges As New frmControlNumbers(f.TaxReturn, "480.7C")
            ranges.Show()
            Dim t = ranges.DsClientData.tblControlNumbers
            ' The range row enters the table with only its From value.
            Dim r = t.NewtblControlNumbersRow() : r.ControlFrom = "100" : t.AddtblControlNumbersRow(r)
            ' Leaving the From cell before To is typed.
            ranges.GetType().GetMethod("TblControlNumbersDataGridView_CellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ranges, {Nothing, Nothing})
            r.ControlTo = "199"
            Click(ranges, "btnSave_Click")
            ' On save, From and To are zero-padded to nine digits and ControlMax starts at From.
            Assert.Equal("000000100|000000199|000000100", f.Scalar("SELECT GROUP_CONCAT(ControlFrom || '|' || ControlTo || '|' || ControlMax) FROM tblControlNumbers"))
        End Using
    End Sub

    <Fact>
    Public Sub ControlNumberRanges_RefuseAFromThatIsNoNumber()
        Using f As New F4807CFile
            Dim ranges As New frmControlNumbers(f.TaxReturn, "480.7C")
            ranges.Show()
            ' ABC typed in the new row's From cell (column 2), and the cell left before To is typed.
            Dim grid = ranges.TblControlNumbersDataGridView
            grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(2)
            grid.BeginEdit(True)
            grid.EditingControl.Text = "ABC"
            grid.NotifyCurrentCellDirty(True)
            ' EndEdit returns False because the grid refused to commit the text.
            Assert.False(grid.EndEdit())
            ' The refused text never reaches the data table.
            Assert.Empty(ranges.DsClientData.tblControlNumbers.Select("ControlFrom = 'ABC'"))
            ranges.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ControlNumberRanges_DropTheEmptyNewRowClickedBeforeSave()
        Using f As New F4807CFile
            Dim ranges As New frmControlNumbers(f.TaxReturn, "480.7C")
            ranges.Show()
            ' 100 and 199 typed in the new row's From and To cells (columns 2 and 3).
            Dim grid = ranges.TblControlNumbersDataGridView
            grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(2)
            For Each typed In {"100", "199"}
                grid.BeginEdit(True)
                grid.EditingControl.Text = typed
                grid.NotifyCurrentCellDirty(True)
                grid.EndEdit()
                ' This moves to the To cell of the same row. After the first commit the row is no
                ' longer the new row, so its index is kept.
                grid.CurrentCell = grid.Rows(grid.CurrentCell.RowIndex).Cells(3)
            Next
            ' The grid's empty new row clicked, then Save: only the range is saved.
            Dim cell = grid.GetCellDisplayRectangle(2, grid.NewRowIndex, False)
            Dim mouse As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)
            For Each handler In {"OnMouseDown", "OnMouseUp"}
                ' The protected mouse handlers are invoked directly, because a real click needs
                ' Mono to have mapped the window.
                GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {mouse})
            Next
            Click(ranges, "btnSave_Click")
            ' The clicked empty new row is not saved as a second range.
            Assert.Equal("000000100|000000199|000000100", f.Scalar("SELECT GROUP_CONCAT(ControlFrom || '|' || ControlTo || '|' || ControlMax) FROM tblControlNumbers"))
        End Using
    End Sub

    <Fact>
    Public Sub ControlNumbers_AreAssignedInSortOrderAndReset()
        Using f As New F4807CFile
            f.AddForm("581234568", "BETO")
            f.AddForm("581234567", "ANA")
            f.Sql("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('480.7C', '100', '199', '100', 1);" &
                  "INSERT INTO tblSortSettings (TableName, FieldName, SortOrder) VALUES ('480.7C', 'Name', 1);")
            ' The ranges screen opens on the stored range only (no blank row from the grid).
            Dim ranges As New frmControlNumbers(f.TaxReturn, "480.7C")
            ranges.Show()
            ' One stored range. The grid's second row is its new row.
            Assert.Equal(1, ranges.DsClientData.tblControlNumbers.Count)
            Assert.Equal(2, ranges.TblControlNumbersDataGridView.RowCount)
            ranges.Close()
            Dim nav = CType(f.Plugin.RelatedControl(f.TaxReturn), NavigationControl)
            ' With the sort saved by Name, ANA is numbered before BETO even though BETO was added
            ' first.
            Click(nav, "AssignControlNumbersToolStripMenuItem_Click")
            Assert.Equal("000000100", f.Scalar("SELECT ControlNo FROM tblF4807C INNER JOIN tblPayees ON tblF4807C.PayeeID = tblPayees.PayeeID WHERE Name = 'ANA'"))
            ' After two numbers, 100 and 101, ControlMax holds the next free one, 102.
            Assert.Equal("000000102", f.Scalar("SELECT ControlMax FROM tblControlNumbers"))
            Click(nav, "ResetControlNumbersToolStripMenuItem_Click")
            Assert.Equal(0L, CLng(f.Scalar("SELECT COUNT(*) FROM tblF4807C WHERE ControlNo <> ''")))
            ' Reset clears every form's number and sets ControlMax back to '100' as inserted,
            ' unpadded.
            Assert.Equal("100", f.Scalar("SELECT ControlMax FROM tblControlNumbers"))
        End Using
    End Sub

    ''' <summary>Renumbering the filed forms when the range holds exactly as many numbers as forms: its last number is used.</summary>
    <Fact>
    Public Sub ControlNumbers_ReassignUsesTheLastNumberOfTheRange()
        Using f As New F4807CFile
            f.AddForm("581234567", "ANA", filed:=-1)
            f.AddForm("581234568", "BETO", filed:=-1)
            ' The range runs from 100 to 101: exactly two numbers for the two filed forms.
            f.Sql("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('480.7C', '000000100', '000000101', '000000100', 1);")
            ' ReAssignControlNumbers returns True on success. Both numbers, including the range's
            ' last, must be used.
            Assert.True(New ControlNumbers(f.TaxReturn).ReAssignControlNumbers("480.7C"))
            ' The inner ORDER BY fixes the order GROUP_CONCAT joins in. ControlMax ends one past
            ' the range's To.
            Assert.Equal("000000100,000000101|000000102", f.Scalar("SELECT (SELECT GROUP_CONCAT(ControlNo) FROM (SELECT ControlNo FROM tblF4807C ORDER BY ControlNo)) || '|' || (SELECT ControlMax FROM tblControlNumbers)"))
        End Using
    End Sub

    ''' <summary>A restart confirmed on the first range renumbers the filed forms though a later range is left as it was.</summary>
    <Fact>
    Public Sub ControlNumbers_RestartOnOneRangeRenumbersWithALaterRangeUnchanged()
        Using f As New F4807CFile
            f.AddForm("581234567", "ANA", filed:=-1)
            f.AddForm("581234568", "BETO", filed:=-1)
            ' With IDs 1 and 2, the forms hold 000000100 and 000000101, and the first range's
            ' ControlMax is 102. The second range, 300 to 399, is left unchanged.
            f.Sql("UPDATE tblF4807C SET ControlNo = '00000010' || (F4807CID - 1);" &
                  "INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('480.7C', '000000100', '000000199', '000000102', 1), ('480.7C', '000000300', '000000399', '000000300', 1);")
            Dim ranges As New frmControlNumbers(f.TaxReturn, "480.7C")
            ranges.Show()
            ' Only the first range's From is changed, to an unpadded 150.
            ranges.DsClientData.tblControlNumbers(0).ControlFrom = "150"
            Click(ranges, "btnSave_Click")
            ' The forms are renumbered from the new start, 150 and 151. The range is found by its
            ' From padded on save.
            Assert.Equal("000000150,000000151|000000152", f.Scalar("SELECT (SELECT GROUP_CONCAT(ControlNo) FROM (SELECT ControlNo FROM tblF4807C ORDER BY ControlNo)) || '|' || (SELECT ControlMax FROM tblControlNumbers WHERE ControlFrom = '000000150')"))
        End Using
    End Sub

    ''' <summary>A correction on file for a filed original; returns its ID.</summary>
    Private Shared Function AddCorrection(ByVal f As F4807CFile, ByVal ssn As String) As Integer
        ' The original is filed first, since corrections are made only for filed originals.
        Dim id = f.AddForm(ssn, filed:=-1)
        ' INSERT ... SELECT copies the original's ID and payee, so the correction points at the
        ' right form.
        f.Sql("INSERT INTO tblF4807Cc (F4807CID, PayeeID, Name, SocialSecurityNo, PayeeAddress1, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness, optFormDist, optPlan, DistributionCode, Paid1, Paid4, Paid13) " &
              "SELECT F4807CID, PayeeID, 'JUAN DEL PUEBLO', '" & ssn & "', 'CALLE LUNA 1', 'SAN JUAN', 'PR', '00901', 1, 1, 2, 'A', 1000, 200, 1000 FROM tblF4807C WHERE F4807CID = " & id & ";")
        Return CInt(f.Scalar("SELECT MAX(F4807CcID) FROM tblF4807Cc"))
    End Function

    ''' <summary>A correction's payee number made of consecutive digits is refused, as on the original.</summary>
    <Fact>
    Public Sub Correction_ConsecutiveSSNIsRefused()
        Using f As New F4807CFile
            Using corr As New frmF4807Cc(f.TaxReturn, AddCorrection(f, "123456789"))
                f.Container.Controls.Add(corr)
                ' SaveData is private. It returns False when the payee number is refused.
                Assert.False(CBool(corr.GetType().GetMethod("SaveData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(corr, Nothing)))
            End Using
        End Using
    End Sub

    ''' <summary>A correction edited and then deleted is gone, with no offer to save it.</summary>
    <Fact>
    Public Sub Correction_DeletedWithEditsIsNotSaved()
        Using f As New F4807CFile
            Using corr As New frmF4807Cc(f.TaxReturn, AddCorrection(f, "581234567"))
                f.Container.Controls.Add(corr)
                corr.NameTextBox.Text = "JUANA DEL PUEBLO"
                ' The edit is pushed to the row so it is pending when Delete is clicked.
                corr.NameTextBox.DataBindings("Text").WriteValue() ' the edit still pending on the row
                Click(corr, "btnDelete_Click")
                ' The correction row is gone despite the pending edit.
                Assert.Equal(0L, CLng(f.Scalar("SELECT COUNT(*) FROM tblF4807Cc")))
                Assert.DoesNotContain(f.Messages, Function(m) m.Contains("guardar los cambios") OrElse m.Contains("save changes"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Validate_ReportsOnlyFormsInError()
        Using f As New F4807CFile
            f.AddForm("581234567")
            Dim nav = CType(f.Plugin.RelatedControl(f.TaxReturn), NavigationControl)
            Click(nav, "Validate4807CToolStripMenuItem_Click")
            ' A correct form gets the success message, not a report.
            Assert.Contains(f.Messages, Function(m) m.Contains("successfully validated"))
            ' Zip 9 makes the payee's address invalid, so the second validation must produce a
            ' report.
            f.Sql("UPDATE tblPayees SET PayeeZip = '9';")
            Click(nav, "Validate4807CToolStripMenuItem_Click")
            Assert.Contains(f.Messages, Function(m) m.StartsWith("Report:"))
            ' A form with no plan is reported too, not a stop on the record's typed value.
            f.Sql("UPDATE tblPayees SET PayeeZip = '00901'; UPDATE tblF4807C SET optPlan = NULL;")
            ' Messages are cleared so the earlier report cannot satisfy the next assertion.
            f.Messages.Clear()
            Click(nav, "Validate4807CToolStripMenuItem_Click")
            Assert.Contains(f.Messages, Function(m) m.StartsWith("Report:"))
        End Using
    End Sub

    ''' <summary>The list's name search takes an asterisk as typed.</summary>
    <Fact>
    Public Sub ListSearch_TakesAnAsteriskAsTyped()
        Using f As New F4807CFile
            f.AddForm("581234567", "ANA LOPEZ")
            Dim nav = CType(f.Plugin.RelatedControl(f.TaxReturn), NavigationControl)
            f.Container.Controls.Add(nav)
            ' The private KeyUp handler is fetched once and called directly, with the search box
            ' as sender.
            Dim keyUp = nav.GetType().GetMethod("EmployeeSearchTextBox_KeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            nav.EmployeeSearchTextBox.Text = "ANA*LOPEZ"
            ' Taken as typed, the asterisk matches no name ("ANA LOPEZ" has a space). A wildcard
            ' reading would list the form.
            keyUp.Invoke(nav, {nav.EmployeeSearchTextBox, New KeyEventArgs(Keys.Multiply)})
            Assert.Equal(0, nav.TblF4807CGridViewBindingSource.Count)
            nav.EmployeeSearchTextBox.Text = "LOPEZ"
            keyUp.Invoke(nav, {nav.EmployeeSearchTextBox, New KeyEventArgs(Keys.Z)})
            ' LOPEZ matches inside ANA LOPEZ, so the search is not limited to the start of the
            ' name.
            Assert.Equal(1, nav.TblF4807CGridViewBindingSource.Count)
        End Using
    End Sub
End Class
