Imports GarmeVel
Imports Xunit

''' <summary>
''' The 480.7D jobs as the main menu's button runs them: the plugin's side panel on the company
''' file, the editor, corrections, imports, control numbers, validation and the e-file text.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Fetches the navigation control's DsClientData field by name through F4807DFile.Field and
    ''' returns its grid-view table. The tests read that table rather than the visible grid, because
    ''' the table can hold rows the grid does not show.
    ''' </summary>
    Private Shared Function Grid(ByVal nav As NavigationControl) As dsClientData.tblF4807DGridViewDataTable
        Return CType(F4807DFile.Field(nav, "DsClientData"), dsClientData).tblF4807DGridView
    End Function

    <Fact>
    Public Sub RegistersAndListsOriginalsAndCorrections()
        ' Each test builds its own F4807DFile inside Using, so the company file it writes is
        ' disposed when the test ends.
        Using f As New F4807DFile
            ' The plugin must report the 480.7D return type before the host will route the menu's
            ' button to it.
            Assert.Equal(GarmeVel.PluginInterface3.IELReturnTypeEnum.F4807D, f.Plugin.ReturnType)
            Dim nav = f.Nav()
            ' Opening the navigation control places the 480.7D editor as the container's first
            ' control.
            Assert.IsType(Of frmF4807D)(f.Container.Controls(0))
            Dim id = f.AddForm("584123456", "JUAN DEL PUEBLO", 100D, 5D)
            ' Writing a tblF4807Dc row for the same F4807DID gives the original form a correction,
            ' so the later reload has one row of each kind.
            f.Sql("INSERT INTO tblF4807Dc (F4807DID, EntityID, Name, SocialSecurityNo) VALUES (" & id & ", 1, 'JUAN DEL PUEBLO', '584123456');")
            F4807DFile.Run(nav, "LoadData")
            ' After LoadData the grid table holds both rows: OrigAmend 1 for the original and 2
            ' for the correction.
            Assert.Equal({1, 2}, Grid(nav).Select(Function(r) r.OrigAmend).OrderBy(Function(x) x).ToArray())
            ' The visible DataGridView still shows a single row, while the table behind it holds
            ' two.
            Assert.Equal(1, CType(F4807DFile.Field(nav, "FormsDataGridView"), DataGridView).RowCount)
        End Using
    End Sub

    ''' <summary>The corrections choice of the main menu opens the list on the corrections.</summary>
    <Fact>
    Public Sub CorrectionsChoiceListsCorrections()
        ' Opening the file with the F4807DC selection makes the navigation control start on
        ' corrections. The final True passed to AddForm is used only by this test and the
        ' correction-edit test.
        Using f As New F4807DFile(IELTaxReturn.SelectedFormTypeEnum.F4807DC)
            Dim id = f.AddForm("584123456", "JUAN DEL PUEBLO", 100D, 5D, True)
            Dim sel As New frmPayeeSelectCorr(f.TaxReturn)
            sel.Show()
            ' The tick is left in the grid's edit, as Mono leaves the last one clicked.
            sel.TblPayeesDataGridView.CurrentCell = sel.TblPayeesDataGridView(sel.optSelect.Index, 0)
            sel.TblPayeesDataGridView.BeginEdit(False)
            ' Setting EditingCellFormattedValue on the editing cell, then marking the cell dirty,
            ' ticks the box without the value being committed to the row.
            CType(sel.TblPayeesDataGridView.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True
            sel.TblPayeesDataGridView.NotifyCurrentCellDirty(True)
            ' btnAdd_Click must still see the tick held in the edit, and it must write exactly one
            ' correction for the chosen original.
            F4807DFile.Run(sel, "btnAdd_Click", sel, EventArgs.Empty)
            Assert.Equal(1L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF4807Dc WHERE EntityID = 1 AND F4807DID = " & id)))
            Dim nav = f.Nav()
            ' The form-type combo's selected value "Zc" shows that the list opened on corrections.
            Assert.Equal("Zc", CStr(CType(F4807DFile.Field(nav, "cmbFormType"), ComboBox).SelectedValue))
            Assert.Equal(1, CType(F4807DFile.Field(nav, "FormsDataGridView"), DataGridView).RowCount)
        End Using
    End Sub

    ''' <summary>
    ''' Types each value into the named control, then calls WriteValue on every binding the control
    ''' has. This pushes the text into the bound data source at once, without waiting for focus to
    ''' leave the control. Without it, SaveData would see the old values.
    ''' </summary>
    Private Shared Sub Type(ByVal frm As Control, ByVal values As Dictionary(Of String, String))
        For Each kv In values
            Dim box = CType(F4807DFile.Field(frm, kv.Key), Control)
            box.Text = kv.Value
            For Each b As Binding In box.DataBindings
                b.WriteValue()
            Next
        Next
    End Sub

    ''' <summary>A new 480.7D: payee, customer number and a line are typed, validated, saved with
    ''' its payee, reopened by its ID, edited and saved again; a bad zip code is refused.</summary>
    <Fact>
    Public Sub NewFormSavesReopensAndEdits()
        Using f As New F4807DFile
            Dim frm As New frmF4807D(f.TaxReturn)
            f.Container.Controls.Add(frm)
            Type(frm, New Dictionary(Of String, String) From {{"SocialSecurityNoMaskedTextBox", "584123456"}, {"NameTextBox", "JUAN DEL PUEBLO"},
                {"PayeeAddress1TextBox", "CALLE 1"}, {"PayeeCityTextBox", "PONCE"}, {"PayeeStateTextBox", "PR"}, {"PayeeZipMaskedTextBox", "0073"},
                {"CustomerNoTextBox", "C-100"}, {"Line01AccTextBox", "ACC-1"}, {"Line01TotNumericTextBox", "1200.50"}, {"Line01IntNumericTextBox", "30.25"}})
            ' The zip code "0073" has only four digits, so SaveData refuses the form and returns
            ' False.
            Assert.False(CBool(F4807DFile.Run(frm, "SaveData")))
            ' Only the zip code is retyped; the other values typed earlier stay in the bound data.
            Type(frm, New Dictionary(Of String, String) From {{"PayeeZipMaskedTextBox", "00731"}})
            Assert.True(CBool(F4807DFile.Run(frm, "SaveData")))
            ' After a successful save, theF4807DID holds the new row's ID, which is used to reopen
            ' the form.
            Dim id = CInt(F4807DFile.Field(frm, "theF4807DID"))
            ' The concatenated query checks that the payee and the form lines were stored
            ' together. 1200.50 reads back as 1200.5, because the stored number has no trailing
            ' zero.
            Assert.Equal("JUAN DEL PUEBLO|C-100|ACC-1|1200.5|30.25", CStr(f.Scalar("SELECT p.Name || '|' || d.CustomerNo || '|' || d.Line01Acc || '|' || d.Line01Tot || '|' || d.Line01Int FROM tblF4807D d JOIN tblPayees p ON d.PayeeID = p.PayeeID WHERE d.F4807DID = " & id)))
            f.Container.Controls.Clear()
            ' Passing the ID to the constructor opens the saved form rather than a blank one.
            ' DoEvents lets its load run before the fields are read.
            Dim again As New frmF4807D(f.TaxReturn, id)
            f.Container.Controls.Add(again)
            Application.DoEvents()
            Assert.Equal("C-100", CType(F4807DFile.Field(again, "CustomerNoTextBox"), Control).Text)
            Type(again, New Dictionary(Of String, String) From {{"Line02TotNumericTextBox", "99"}, {"NameTextBox", "JUANA DEL PUEBLO"}})
            Assert.True(CBool(F4807DFile.Run(again, "SaveData")))
            ' The row count of 1 shows that the second save updated the form instead of inserting
            ' another. The payee name change reached tblPayees.
            Assert.Equal("JUANA DEL PUEBLO|99|1", CStr(f.Scalar("SELECT p.Name || '|' || d.Line02Tot || '|' || (SELECT COUNT(*) FROM tblF4807D) FROM tblF4807D d JOIN tblPayees p ON d.PayeeID = p.PayeeID")))
        End Using
    End Sub

    ''' <summary>The host's e-file call: control numbers assigned from the range, the 480.5 and 480.7D
    ''' records built (2500 characters each) and the forms marked filed.</summary>
    <Fact>
    Public Sub ElectronicFileDataBuildsRecordsAndMarksFiled()
        Using f As New F4807DFile
            f.AddForm("584123456", "JUAN DEL PUEBLO", 1200.5D, 30.25D)
            ' The range runs from 000000100 to 000000199, with ControlMax at the range's start.
            ' ControlMax holds the next number to hand out.
            f.Sql("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('480.7D', '000000100', '000000199', '000000100', 1);")
            Dim ok As Boolean, t7d As String = Nothing, t5 As String = Nothing
            ' ok is the out flag the plugin sets on success. t7d receives the 480.7D records and
            ' t5 receives the 480.5 summary.
            Assert.True(f.Plugin.GetElectronicFileData4806X(f.TaxReturn, False, False, False, ok, Nothing, Nothing, Nothing, t7d, t5))
            Assert.True(ok)
            ' Splitting on both CR and LF and dropping empty entries turns CRLF line ends into one
            ' entry per record.
            Dim rec = t7d.Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Single(rec)
            Assert.Equal(2500, rec(0).Length)
            Assert.Contains("584123456", rec(0))
            Assert.Contains("000000100", rec(0))
            ' The summary is a single record of 2500 characters once its trailing line end is
            ' trimmed.
            Assert.Equal(2500, t5.TrimEnd(vbCr(0), vbLf(0)).Length)
            ' The two amounts are written as 12-digit numbers with no decimal point. 1200.50
            ' becomes 000000120050 and 30.25 becomes 000000003025, together filling the 24
            ' characters that start at 341.
            Assert.Equal("000000120050000000003025", rec(0).Substring(341, 24))
            Assert.True(Convert.ToBoolean(f.Scalar("SELECT EFiled FROM tblF4807D")))
            ' One form took 000000100, so ControlMax moved on to 000000101.
            Assert.Equal("000000101", CStr(f.Scalar("SELECT ControlMax FROM tblControlNumbers")))
        End Using
    End Sub

    ''' <summary>The payor's type of business (a C corporation) is written alike in the 480.7D records and the 480.5 summary.</summary>
    <Fact>
    Public Sub RecordsAndSummaryGiveTheSameTypeOfBusiness()
        Using f As New F4807DFile
            f.AddForm("584123456", "JUAN DEL PUEBLO", 1200.5D, 30.25D)
            f.Sql("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('480.7D', '000000100', '000000199', '000000100', 1);")
            Dim t7d As String = Nothing, t5 As String = Nothing
            ' CreateDiskIEL is called directly here, without the plugin's e-file call, and returns
            ' both texts.
            Assert.True(New ElectronicFiling(f.TaxReturn).CreateDiskIEL(t7d, t5))
            ' The one-character type-of-business code sits at 198 in the 480.5 summary.
            Assert.Equal("C", t5.Substring(198, 1))
            ' In each 480.7D record, the nine-digit payor number at 166 is followed by the same
            ' code.
            Assert.Equal("660123456C", t7d.Substring(166, 10))
        End Using
    End Sub

    ''' <summary>A form edited and then deleted is gone, with no offer to save it.</summary>
    <Fact>
    Public Sub FormDeletedWithEditsIsNotSaved()
        Using f As New F4807DFile
            Dim id = f.AddForm("584123456", "JUAN DEL PUEBLO", 1200.5D, 30.25D)
            Using frm As New frmF4807D(f.TaxReturn, id)
                f.Container.Controls.Add(frm)
                Application.DoEvents()
                ' The edit is typed but never saved before the delete.
                Type(frm, New Dictionary(Of String, String) From {{"Line02TotNumericTextBox", "99"}})
                CType(F4807DFile.Field(frm, "btnDelete"), Button).PerformClick()
                Assert.Equal(0L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF4807D")))
                ' The message check covers both the Spanish and the English wording of the save
                ' prompt.
                Assert.DoesNotContain(f.Messages, Function(m) m.Contains("guardar los cambios") OrElse m.Contains("save changes"))
            End Using
        End Using
    End Sub

    ''' <summary>Import: a valid row makes its payee and form, a row with a bad SSN goes to the error
    ''' report; a second import of the same SSN reuses the payee. The batch is logged and deletable.</summary>
    <Fact>
    Public Sub ImportsRowsReportsErrorsAndDeletesBatch()
        Using f As New F4807DFile
            Dim nav = f.Nav()
            Dim layout As New dsImport.F4807DImportLayoutDataTable
            ' The second SSN, "12", is too short, so that row is refused.
            For Each ssn In {"584-12-3456", "12"}
                Dim r = layout.NewF4807DImportLayoutRow
                ' Apart from the SSN, both rows carry the same payee and form values.
                r.SocialSecurityNo = ssn : r.Name = "JUAN DEL PUEBLO" : r.PayeeAddress1 = "CALLE 1" : r.PayeeCity = "PONCE" : r.PayeeState = "PR" : r.PayeeZipCode = "00731"
                r.CustomerNo = "C-100" : r.Line01Acc = "ACC-1" : r.Line01Tot = "100.50" : r.Line01Int = "2"
                layout.Rows.Add(r)
            Next
            ' The first import takes both rows. The second import runs after the bad row is
            ' removed, with a different second argument.
            F4807DFile.Run(nav, "ProcessImportData", layout, 0)
            layout.Rows.RemoveAt(1)
            F4807DFile.Run(nav, "ProcessImportData", layout, 1)
            ' Two forms but one distinct PayeeID shows that the second import found the payee by
            ' SSN instead of creating another. 100.50 reads back as 100.5.
            Assert.Equal("2|1|100.5", CStr(f.Scalar("SELECT COUNT(*) || '|' || COUNT(DISTINCT PayeeID) || '|' || MAX(Line01Tot) FROM tblF4807D")))
            ' Only the first import had a bad row, so only one error report preview was opened.
            Assert.Equal(1, f.Previews.Count)
            Assert.Equal(2, Grid(nav).Count)
            Dim batches As New frmImportBatch(f.TaxReturn)
            ' Each import call logged its own batch.
            Assert.Equal(2, batches.Batches.Rows.Count)
            batches.DeleteBatch(CInt(batches.Batches.Rows(0)("ImportID")))
            ' After the first listed batch is deleted, the file holds no forms and no payees.
            Assert.Equal("0|0", CStr(f.Scalar("SELECT (SELECT COUNT(*) FROM tblF4807D) || '|' || (SELECT COUNT(*) FROM tblPayees)")))
        End Using
    End Sub

    ''' <summary>New forms for payees on file: one blank 480.7D per ticked payee.</summary>
    <Fact>
    Public Sub AddsFormsForExistingPayees()
        Using f As New F4807DFile
            f.AddForm("584123456", "JUAN DEL PUEBLO", 1D, 0D)
            Dim sel As New frmPayeeSelect(f.TaxReturn)
            ' AddForms returns the IDs of the blank forms it creates. One ticked payee gives one
            ' ID, and that payee's existing form stays.
            Dim ids = sel.AddForms(New List(Of Integer) From {CInt(f.Scalar("SELECT PayeeID FROM tblPayees"))})
            Assert.Single(ids)
            Assert.Equal(2L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF4807D WHERE EntityID = 1")))
        End Using
    End Sub

    ''' <summary>Control numbers: a range needs nine-digit ends in order; numbers are assigned in the
    ''' sort order of the settings; the reset clears the forms' numbers and restarts the range.</summary>
    <Fact>
    Public Sub ControlNumberRangesAssignInSortOrderAndReset()
        Using f As New F4807DFile
            f.AddForm("584123456", "ZOE", 1D, 0D)
            f.AddForm("584123457", "ANA", 1D, 0D)
            Dim cn As New frmControlNumbers(f.TaxReturn, "480.7D")
            Dim ds = CType(F4807DFile.Field(cn, "DsClientData"), dsClientData)
            Dim row = ds.tblControlNumbers.NewtblControlNumbersRow
            ' The range starts above its end (200 to 100), so SaveRanges must refuse it.
            row.ControlFrom = "000000200" : row.ControlTo = "000000100"
            ds.tblControlNumbers.AddtblControlNumbersRow(row)
            Assert.False(cn.SaveRanges())
            ' Raising the end to 000000299 puts the ends in order, and the same row is then
            ' accepted.
            row.ControlTo = "000000299"
            Assert.True(cn.SaveRanges())
            Dim st As New frmSettings(f.TaxReturn)
            ' Putting "Name" in the selected list before SaveSettings makes the payee name the
            ' sort key. ANA, added second, therefore gets the first number.
            CType(F4807DFile.Field(st, "lstSelected"), ListBox).Items.Add("Name")
            st.SaveSettings()
            Assert.True(New ControlNumbers(f.TaxReturn).AssignControlNumbers())
            ' ANA takes 000000200 and ZOE takes 000000201, and ControlMax moves on to 000000202,
            ' the next free number.
            Assert.Equal("ANA:000000200|ZOE:000000201|000000202", CStr(f.Scalar("SELECT (SELECT group_concat(x, '|') FROM (SELECT p.Name || ':' || d.ControlNo AS x FROM tblF4807D d JOIN tblPayees p ON d.PayeeID = p.PayeeID ORDER BY p.Name)) || '|' || (SELECT ControlMax FROM tblControlNumbers)")))
            Dim nav = f.Nav()
            ' The reset is run from the navigation control's menu item, not from ControlNumbers.
            CType(F4807DFile.Field(nav, "ResetControlNumbersToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            ' Afterwards no form holds a control number, and ControlMax is back at the range's
            ' start, 000000200.
            Assert.Equal("0|000000200", CStr(f.Scalar("SELECT (SELECT COUNT(ControlNo) FROM tblF4807D) || '|' || (SELECT ControlMax FROM tblControlNumbers)")))
        End Using
    End Sub

    ''' <summary>Validation: a payee with a bad zip code or a negative amount stops the filing and shows the error report.</summary>
    <Fact>
    Public Sub ValidationReportsBadPayeesAndAmounts()
        Using f As New F4807DFile
            f.AddForm("584123456", "JUAN DEL PUEBLO", 1D, 0D)
            ' The form as added passes validation, which gives a baseline for the two failures
            ' below.
            Assert.True(New ElectronicFiling(f.TaxReturn).ValidF4807D())
            ' A negative Line03Tot alone is enough to fail.
            f.Sql("UPDATE tblF4807D SET Line03Tot = -5;")
            Assert.False(New ElectronicFiling(f.TaxReturn).ValidF4807D())
            ' The amount is restored so that only the one-character zip code can cause the second
            ' failure.
            f.Sql("UPDATE tblF4807D SET Line03Tot = 5; UPDATE tblPayees SET PayeeZip = '7';")
            Assert.False(New ElectronicFiling(f.TaxReturn).ValidF4807D())
            ' Each failed run opened one error report, and the successful run opened none.
            Assert.Equal(2, f.Previews.Count)
        End Using
    End Sub

    ''' <summary>One form printed from its editor and deleted there; the list exported to the Excel layout.</summary>
    <Fact>
    Public Sub PrintsDeletesAndExports()
        Using f As New F4807DFile
            Dim id = f.AddForm("584123456", "JUAN DEL PUEBLO", 1200.5D, 30.25D)
            f.AddForm("584123457", "ANA DEL PUEBLO", 10D, 0D)
            Dim nav = f.Nav()
            ' The export is written inside the test's data folder.
            Dim xls = IO.Path.Combine(f.DataPath, "export.xls")
            Assert.True(nav.ExportToExcel(xls))
            ' Decoding the file as ASCII is enough to search it for the plain names and SSNs.
            Dim sheet = Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(xls))
            Assert.Contains("ANA DEL PUEBLO", sheet)
            Assert.Contains("584123456", sheet)
            Dim frm As New frmF4807D(f.TaxReturn, id)
            f.Container.Controls.Add(frm)
            Application.DoEvents()
            CType(F4807DFile.Field(frm, "btnPrint"), Button).PerformClick()
            ' Printing opens its preview asynchronously, so the test waits for it to appear.
            F4807DFile.WaitFor(Function() f.Previews.Count > 0)
            Assert.Equal({"F480.7D"}, f.Previews.ToArray())
            CType(F4807DFile.Field(frm, "btnDelete"), Button).PerformClick()
            ' The delete from the editor removed only that form, and the other one remains.
            Assert.Equal(1L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF4807D")))
        End Using
    End Sub

    ''' <summary>The list: select all, print the payee copies, delete blank forms, delete the selected ones.</summary>
    <Fact>
    Public Sub ListPrintsAndDeletes()
        Using f As New F4807DFile
            f.AddForm("584123456", "JUAN DEL PUEBLO", 1200.5D, 30.25D)
            ' A form whose amounts are all zero counts as blank.
            f.AddForm("584123457", "ANA DEL PUEBLO", 0D, 0D)
            Dim nav = f.Nav()
            CType(F4807DFile.Field(nav, "btnSelectAll"), Button).PerformClick()
            CType(F4807DFile.Field(nav, "PayeesCopyToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            F4807DFile.WaitFor(Function() f.Previews.Count > 0)
            Assert.Equal({"F480.7D"}, f.Previews.ToArray())
            ' Deleting blank forms keeps only the form with amounts.
            CType(F4807DFile.Field(nav, "DeleteBlankToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            Assert.Equal("JUAN DEL PUEBLO", CStr(f.Scalar("SELECT group_concat(p.Name) FROM tblF4807D d JOIN tblPayees p ON d.PayeeID = p.PayeeID")))
            For i = 1 To 2 ' the button toggles; the grid was reloaded with nothing ticked
                CType(F4807DFile.Field(nav, "btnSelectAll"), Button).PerformClick()
            Next
            ' This deletes every ticked row; none were ticked until the two clicks above.
            CType(F4807DFile.Field(nav, "DeleteSelectedFormsToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            Assert.Equal(0L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF4807D")))
            ' The grid table was reloaded empty after the delete.
            Assert.Equal(0, Grid(nav).Count)
        End Using
    End Sub

    ''' <summary>Record rules: a form whose amounts are all zero is void (X), a correction amended (A),
    ''' and any correction makes the 480.5 summary amended.</summary>
    <Fact>
    Public Sub RecordsMarkVoidAndAmendedForms()
        Using f As New F4807DFile
            ' This original has a non-zero amount (3) and gets a correction below. The second
            ' original has zero amounts and no correction.
            Dim id = f.AddForm("584123456", "JUAN DEL PUEBLO", 3D, 0D)
            f.AddForm("584123457", "ANA DEL PUEBLO", 0D, 0D)
            ' The correction carries a different name, an amount of 7 and an AmendedDate. It is
            ' also given control number 000000050, which lies outside the range inserted with it.
            f.Sql("INSERT INTO tblF4807Dc (F4807DID, EntityID, Name, SocialSecurityNo, PayeeAddress1, PayeeCity, PayeeState, PayeeZip, Line01Tot, AmendedDate) " &
                  "SELECT F4807DID, 1, 'JUANA DEL PUEBLO', '584123456', 'CALLE 1', 'PONCE', 'PR', '00731', 7, '03/01/2012' FROM tblF4807D WHERE F4807DID = " & id & ";" &
                  "INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('480.7D', '000000100', '000000199', '000000100', 1);" &
                  "UPDATE tblF4807Dc SET ControlNo = '000000050';")
            Dim t7d As String = Nothing, t5 As String = Nothing
            Assert.True(New ElectronicFiling(f.TaxReturn).CreateDiskIEL(t7d, t5))
            ' Each record is reduced to its one-character code at 14 followed by the first four
            ' characters of the name at 40.
            Dim codes = t7d.Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries).Select(Function(r) r.Substring(14, 1) & r.Substring(40, 4)).OrderBy(Function(x) x)
            ' Only two records result: the corrected original is written once, as its correction
            ' (A, JUANA), and the all-zero original is void (X). ANA is padded with a space to
            ' fill four characters.
            Assert.Equal({"AJUAN", "XANA "}, codes.ToArray())
            ' Because a correction exists, the 480.5 summary's own code at 14 is A.
            Assert.Equal("A", t5.Substring(14, 1))
        End Using
    End Sub

    ''' <summary>A correction opened from the list by its own ID (not its original's): edited, saved
    ''' (amended today under IEL), printed from the editor and from the list, deleted.</summary>
    <Fact>
    Public Sub CorrectionEditSavesPrintsAndDeletes()
        Using f As New F4807DFile(IELTaxReturn.SelectedFormTypeEnum.F4807DC)
            f.AddForm("584123456", "JUAN DEL PUEBLO", 100D, 5D, True)
            ' Inserting the correction with an explicit F4807DIDC of 7 gives it an ID of its own.
            ' The editor must then use that ID, not the original's F4807DID.
            f.Sql("INSERT INTO tblF4807Dc (F4807DIDC, F4807DID, EntityID, PayeeID, Name, SocialSecurityNo, PayeeAddress1, PayeeCity, PayeeState, PayeeZip, CustomerNo, Line01Tot) " &
                  "SELECT 7, F4807DID, 1, PayeeID, 'JUAN DEL PUEBLO', '584123456', 'CALLE 1', 'PONCE', 'PR', '00731', 'C-100', 100 FROM tblF4807D;")
            Dim nav = f.Nav()
            ' The grid row with OrigAmend 2 is the correction, and the test takes the ID it lists
            ' for opening the editor.
            Dim id = Grid(nav).Single(Function(r) r.OrigAmend = 2).F4807DID
            Dim frm As New frmF4807Dc(f.TaxReturn, id)
            f.Container.Controls.Add(frm)
            Application.DoEvents()
            Type(frm, New Dictionary(Of String, String) From {{"Line01TotNumericTextBox", "150"}})
            CType(F4807DFile.Field(frm, "btnSave"), Button).PerformClick()
            ' ifnull makes an empty column read "n". The save must store the new amount and
            ' today's short date as AmendedDate.
            Assert.Equal("150|" & Date.Now.ToShortDateString, CStr(f.Scalar("SELECT ifnull(Line01Tot, 'n') || '|' || ifnull(AmendedDate, 'n') FROM tblF4807Dc")))
            CType(F4807DFile.Field(frm, "btnPrint"), Button).PerformClick()
            F4807DFile.WaitFor(Function() f.Previews.Count > 0)
            CType(F4807DFile.Field(nav, "btnSelectAll"), Button).PerformClick()
            CType(F4807DFile.Field(nav, "btnPrint"), Button).PerformClick()
            ' The list's print adds a second preview after the editor's print.
            F4807DFile.WaitFor(Function() f.Previews.Count > 1)
            Assert.Equal({"F480.7D", "F480.7D"}, f.Previews.ToArray())
            CType(F4807DFile.Field(frm, "btnDelete"), Button).PerformClick()
            Assert.Equal(0L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF4807Dc")))
        End Using
    End Sub

    ''' <summary>The employer's copy and Hacienda's copy of the ticked forms.</summary>
    <Fact>
    Public Sub PrintsEmployerAndHaciendaCopies()
        Using f As New F4807DFile
            f.AddForm("584123456", "JUAN DEL PUEBLO", 1200.5D, 30.25D)
            Dim nav = f.Nav()
            CType(F4807DFile.Field(nav, "btnSelectAll"), Button).PerformClick()
            ' Each of the two copy menu items must open its own preview.
            For Each item In {"PrintEmployersCopyToolStripMenuItem", "HaciendasCopyToolStripMenuItem"}
                CType(F4807DFile.Field(nav, item), ToolStripMenuItem).PerformClick()
            Next
            F4807DFile.WaitFor(Function() f.Previews.Count > 1)
            Assert.Equal({"F480.7D", "F480.7D"}, f.Previews.ToArray())
        End Using
    End Sub

    ''' <summary>Under IEL a new original is refused once 249 are on file.</summary>
    <Fact>
    Public Sub NewFormRefusedAtIELCap()
        Using f As New F4807DFile
            f.AddForm("584123456", "JUAN DEL PUEBLO", 1D, 0D)
            ' The recursive query adds 248 bare forms to the one from AddForm, making 249
            ' originals.
            f.Sql("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 248) INSERT INTO tblF4807D (EntityID, PayeeID) SELECT 1, 1 FROM n;")
            Dim nav = f.Nav()
            ' The container is cleared so that any editor opened by Add would show up in the last
            ' assert.
            f.Container.Controls.Clear()
            F4807DFile.Run(nav, "AddButton_ButtonClick", nav, EventArgs.Empty)
            F4807DFile.WaitFor(Function() f.Messages.Count > 0)
            ' The single message mentions the 249 cap, and no editor was added.
            Assert.Contains("249", f.Messages.Single())
            Assert.Empty(f.Container.Controls)
        End Using
    End Sub

    ''' <summary>After the list reloads under IEL (Tools hidden) the Print menu lies clear of Add.</summary>
    <Fact>
    Public Sub PrintMenuClearOfAddAfterReload()
        Using f As New F4807DFile
            f.AddForm("584123456", "JUAN DEL PUEBLO", 1D, 0D)
            Dim nav = f.Nav()
            ' The reload is where the toolbar is laid out again, with Tools hidden.
            F4807DFile.Run(nav, "LoadData")
            Dim add = CType(F4807DFile.Field(nav, "AddButton"), ToolStripItem).Bounds
            ' The Print button's bounds must not overlap Add's.
            Assert.False(CType(F4807DFile.Field(nav, "ToolStripButton1"), ToolStripItem).Bounds.IntersectsWith(add))
        End Using
    End Sub

    ''' <summary>The list's name search takes an asterisk as typed.</summary>
    <Fact>
    Public Sub ListSearchTakesAnAsteriskAsTyped()
        Using f As New F4807DFile
            f.AddForm("584123456", "ANA LOPEZ", 1D, 0D)
            Dim nav = f.Nav()
            nav.EmployeeSearchTextBox.Text = "ANA*LOPEZ"
            ' Keys.Multiply makes the key-up handler see the asterisk key. Because the asterisk is
            ' matched literally, "ANA*LOPEZ" finds nothing in "ANA LOPEZ".
            F4807DFile.Run(nav, "EmployeeSearchTextBox_KeyUp", nav.EmployeeSearchTextBox, New KeyEventArgs(Keys.Multiply))
            Assert.Equal(0, nav.tblF4807DGridViewBindingSource.Count)
            nav.EmployeeSearchTextBox.Text = "LOPEZ"
            ' A plain part of the name matches the one form.
            F4807DFile.Run(nav, "EmployeeSearchTextBox_KeyUp", nav.EmployeeSearchTextBox, New KeyEventArgs(Keys.Z))
            Assert.Equal(1, nav.tblF4807DGridViewBindingSource.Count)
        End Using
    End Sub

    ''' <summary>The e-file of a second entity in one file (a withholding host's) holds that entity's forms and 480.5 totals only.</summary>
    <Fact>
    Public Sub ElectronicFileOfSecondEntityHoldsItsOwnFormsAndTotals()
        Using f As New F4807DFile
            f.AddForm("584123456", "JUAN DEL PUEBLO", 1200.5D, 30.25D)
            ' Entity 2 gets its own company, payee, form and control range in the same file,
            ' alongside entity 1's form.
            f.Sql("INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyTypeofBusiness, CompanyTaxYear) VALUES (2, 'BETA CORP', '660654321', 'PO BOX 2', 'PONCE', 'PR', '00731', 3, '2011');" &
                  "INSERT INTO tblPayees (EntityID, Name, SocialSecurityNo, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip) VALUES (2, 'MARIA RIOS', '584654321', 'CALLE 2', '', 'PONCE', 'PR', '00731');" &
                  "INSERT INTO tblF4807D (EntityID, PayeeID, CustomerNo, Line01Acc, Line01Tot, Line01Int, EFiled) VALUES (2, (SELECT MAX(PayeeID) FROM tblPayees), 'C-200', 'ACC2', 500, 10, 0);" &
                  "INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('480.7D', '000000200', '000000299', '000000200', 2);")
            Dim t7d As String = Nothing, t5 As String = Nothing
            ' The host type and second host are module-wide state. They are set only for this call
            ' and restored in Finally, so later tests still run as IEL with no host.
            modUtilities.MyHostType = modUtilities.ReturnType.PARENT
            modUtilities.MyHost2 = New HostExample.WithholdingHost(f.DataPath)
            Try
                ' A new tax return object on the same file path, with EntityID 2, selects the
                ' second entity.
                Assert.True(New ElectronicFiling(New InformativeTaxReturn(f.Path) With {.EntityID = 2}).CreateDiskIEL(t7d, t5))
            Finally
                modUtilities.MyHostType = modUtilities.ReturnType.IEL
                modUtilities.MyHost2 = Nothing
            End Try
            ' The single record holds entity 2's payee: its SSN followed directly by its name.
            Assert.Contains("584654321MARIA RIOS", Assert.Single(t7d.Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)))
            Assert.Contains("660654321BETA CORP", t5)
            ' One form, 500.00 paid and 10.00 interest.
            Assert.Equal("0000000001|000000000000051000", t5.Substring(158, 10) & "|" & t5.Substring(180, 18))
        End Using
    End Sub
End Class
