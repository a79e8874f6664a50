Imports GarmeVel
Imports Xunit

''' <summary>One test per job of the W-2c plugin, run through its own code on a company file.</summary>
Public Class JobTests

    ''' <summary>
    ''' Asks the plugin for its control for this tax return and places it in the shown window. A
    ''' control of any other type fails the cast.
    ''' </summary>
    Private Shared Function Nav(ByVal w As W2cFile) As NavigationControl
        Dim n = CType(w.Plugin.RelatedControl(w.TaxReturn), NavigationControl)
        w.Container.Controls.Add(n)
        Return n
    End Function

    <Fact>
    Public Sub RegistersInTheW2cSlotAndTransfersNothingFromPayroll()
        Using w As New W2cFile
            Assert.Equal(PluginInterface3.IELReturnTypeEnum.W2c, w.Plugin.ReturnType)
            ' Uses the Plugin class of the PluginInterface namespace, not PluginInterface3, with
            ' no tax return and a whole-year range.
            Assert.False(New GarmeVel.PluginInterface.Plugin().TransferInformationToReturn(Nothing, "1/1/2011", "12/31/2011"))
        End Using
    End Sub

    <Fact>
    Public Sub ListShowsTheCorrectionsSearchesAndSelectsAll()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            w.AddW2c("582345678", "ORTIZ", 2000, 2500)
            Dim n = Nav(w)
            ' The grid view table holds both corrections before any search.
            Assert.Equal(2, n.DsClientData.tblF499R2cW2cGridView.Count)
            n.EmployeeSearchTextBox.Text = "ORTIZ"
            ' The KeyUp handler is called directly. Filtering acts on the binding source, so the
            ' table still holds two rows while one stays visible.
            W2cFile.Run(n, "EmployeeSearchTextBox_KeyUp", n.EmployeeSearchTextBox, New KeyEventArgs(Keys.Z))
            Assert.Equal(1, n.TblF499R2cW2cGridViewBindingSource.Count)
            ' Select All ticks the optSelected column of the rows shown.
            n.btnSelectAll.PerformClick()
            Assert.True(CBool(n.FormsDataGridView.Rows(0).Cells(n.optSelected.Index).Value))
        End Using
    End Sub

    ''' <summary>
    ''' The list holds the e-filed W-2s (its select names the seven hidden columns, held in the file
    ''' and read as 0); a correction's original boxes come from the W-2, those the select leaves out as 0.
    ''' </summary>
    <Fact>
    Public Sub CreatesACorrectionForEachTickedFiledW2()
        Using w As New W2cFile
            ' Employee 7 has one W-2, ID 9, with wages 1000, commissions 200, tips 50 and Social
            ' Security wages 1250. Efiled is -1, the Jet true value.
            w.Sql("INSERT INTO tblEmployees (EmployeeID, EntityID, SocialSecurityNo, FirstName, MiddleName, LastFather, LastMother, Address1, Address2, City, State, ZipCode) VALUES (7, 1, '581234567', 'ANA', 'M', 'RIVERA', '', 'CALLE 1', '', 'SAN JUAN', 'PR', '00901');" &
                  "INSERT INTO tblF499R2W2 (F499R2W2ID, EntityID, F499R2W2EmployeeID, F499R2W2ControlNumber, F499R2W2DatePenStart, F499R2W2Wages, F499R2W2Commissions, F499R2W2Tips, F499R2W2SocSecWages, Efiled) VALUES (9, 1, 7, '000000005', '', 1000, 200, 50, 1250, -1);")
            Dim f As New frmEmployeeSelect(w.TaxReturn)
            Dim t = f.DsClientData.tblF499R2W2_NoCorr
            Assert.Equal(0D, t.Single()("F483U5I4CktDdrOlbma"))
            ' Shown so that the grid has rows and cells that can be edited.
            f.Show()
            ' The tick is left in the grid's edit, as Mono leaves the last one clicked.
            Dim g = f.TblPayeesDataGridView
            g.CurrentCell = g(0, 0) : g.BeginEdit(False)
            CType(g.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True
            ' Marks the cell changed without ending the edit, so btnAdd_Click has to take the
            ' ticked value from the cell still in edit.
            g.NotifyCurrentCellDirty(True)
            W2cFile.Run(f, "btnAdd_Click", Nothing, EventArgs.Empty)
            Assert.True(DialogResult.OK = f.DialogResult, String.Join("|", w.Messages))
            ' The name is built from first name, middle initial with a period, and surname; 1250
            ' and 1000 come from the W-2 row, and 9 is its link. SocSecWages is 0 even though the
            ' W-2 holds 1250.
            Assert.Equal("ANA M. RIVERA|1250|1000|9|0", w.Scalar("SELECT CompleteName || '|' || TotalWages || '|' || Wages || '|' || F499R2W2ID || '|' || SocSecWages FROM tblF499R2cW2c"))
        End Using
    End Sub

    <Fact>
    Public Sub EditComputesTheDifferenceAndSaves()
        Using w As New W2cFile
            Dim id = w.AddW2c("581234567", "TORRES", 1000, 1000)
            Dim frm As New frmF499R2C_rev0911(w.TaxReturn, id)
            w.Container.Controls.Add(frm)
            ' The text is typed with a thousands separator. Running the validating handler turns
            ' it into the bound amount before saving.
            frm.WagesCorrNumericTextBox.Text = "1,500.00"
            W2cFile.Run(frm, "NumericTextBox_Validating", frm.WagesCorrNumericTextBox, New System.ComponentModel.CancelEventArgs)
            W2cFile.Run(frm, "btnSave_Click", Nothing, EventArgs.Empty)
            ' 1500 - 1000 = 500. The read-only total box shows the new total formatted as
            ' "1,500.00".
            Assert.True("500|1500|1,500.00" = CStr(w.Scalar("SELECT WagesDiff || '|' || TotalWagesCorr FROM tblF499R2cW2c")) & "|" & frm.TotalWagesCorrNumericTextBox.Text, String.Join("|", w.Messages))
        End Using
    End Sub

    <Fact>
    Public Sub TickingAFlagKeepsItTickedAndTakesTheCorrectedAmount()
        Using w As New W2cFile
            Dim id = w.AddW2c("581234567", "TORRES", 1000, 1000)
            ' The flag is cleared in the file, so the form opens with the wages box unflagged.
            w.Sql("UPDATE tblF499R2cW2c SET WagesFlag = 0;")
            Dim frm As New frmF499R2C_rev0911(w.TaxReturn, id)
            w.Container.Controls.Add(frm)
            frm.WagesFlagCheckBox.Checked = True
            ' Ticking the flag must stay ticked and make the corrected box editable.
            Assert.True(frm.WagesFlagCheckBox.Checked AndAlso Not frm.WagesCorrNumericTextBox.ReadOnly)
            frm.WagesCorrNumericTextBox.Text = "1,250.00"
            W2cFile.Run(frm, "NumericTextBox_Validating", frm.WagesCorrNumericTextBox, New System.ComponentModel.CancelEventArgs)
            W2cFile.Run(frm, "btnSave_Click", Nothing, EventArgs.Empty)
            ' 1250 - 1000 = 250.
            Assert.True("250|1250" = CStr(w.Scalar("SELECT WagesDiff || '|' || TotalWagesCorr FROM tblF499R2cW2c")), String.Join("|", w.Messages))
        End Using
    End Sub

    <Fact>
    Public Sub EditorDifferenceColumnFitsItsPanel()
        Using w As New W2cFile
            Dim frm As New frmF499R2C_rev0911(w.TaxReturn, w.AddW2c("581234567", "TORRES", 1000, 1000))
            w.Container.Controls.Add(frm)
            frm.Show()
            frm.TableLayoutPanel2.PerformLayout()
            ' After a forced layout, the label's right edge has to lie inside the panel. The
            ' message gives both numbers.
            Assert.True(frm.Label8.Right <= frm.TableLayoutPanel2.Width, frm.Label8.Right & ">" & frm.TableLayoutPanel2.Width)
        End Using
    End Sub

    <Fact>
    Public Sub DeletesTheTickedRows()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            w.AddW2c("582345678", "ORTIZ", 2000, 2500)
            Dim n = Nav(w)
            n.FormsDataGridView.Rows(0).Cells(n.optSelected.Index).Value = True
            ' The program's confirmation runs its own modal loop, in which the timer answers Yes.
            ' Only the ticked row is deleted.
            W2cFile.Run(n, "DeleteToolStripButton_Click", Nothing, EventArgs.Empty)
            Assert.True(1L = CLng(w.Scalar("SELECT COUNT(*) FROM tblF499R2cW2c")), String.Join("|", w.Messages))
        End Using
    End Sub

    <Fact>
    Public Sub GetElectronicFileDataWritesTheRecordsAndMarksTheFormsFiled()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            w.AddR3AndRange()
            Dim text = w.Plugin.GetElectronicFileData(w.TaxReturn)
            ' Each line's first two characters name its record kind.
            Dim kinds = text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Substring(0, 2)).ToList()
            Assert.Equal({"SU", "PA"}, kinds.Take(2))
            Assert.Equal("RF", kinds.Last())
            Assert.Contains("E0", kinds)
            ' The single correction takes the range's first number, 100, written as nine digits.
            Assert.Equal("000000100", w.Scalar("SELECT ControlNumberCorr FROM tblF499R2cW2c"))
        End Using
    End Sub

    <Fact>
    Public Sub GetElectronicFileDataIsFalseWithoutAFiled499R3()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            ' Without a 499R-3 row, the method returns the text "False" rather than file data.
            Assert.Equal("False", w.Plugin.GetElectronicFileData(w.TaxReturn))
        End Using
    End Sub

    <Fact>
    Public Sub PrintsTheTickedRowsAsCopyA()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            w.AddW2c("582345678", "ORTIZ", 2000, 2500)
            Dim n = Nav(w)
            ' Row 1 is expected to hold the TORRES correction, so the grid shows ORTIZ first.
            n.FormsDataGridView.Rows(1).Cells(n.optSelected.Index).Value = True
            n.HaciendasCopyToolStripMenuItem1.PerformClick()
            ' The 200 ms pause is longer than the timer's 100 ms interval. The DoEvents calls on
            ' either side let a tick record and close the preview.
            Application.DoEvents() : Threading.Thread.Sleep(200) : Application.DoEvents()
            ' The closed preview's private _report field must hold the Copy A report.
            Dim rpt = Assert.IsType(Of rpt499R_2cW2cCopyA)(W2cFile.Field(w.Previews.Single(), "_report"))
            Dim rows = rpt.DataSource.Tables("tblF499R2cW2c_rpt").Rows
            Assert.Equal("TORRES", rows.Cast(Of DataRow).Single()("LastFatherCorr"))
        End Using
    End Sub

    <Fact>
    Public Sub ValidateReportsAWrongSocialSecurityNumber()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            ' The corrected number is cut to five digits.
            w.Sql("UPDATE tblF499R2cW2c SET SocialSecurityNoCorr = '58123'")
            Assert.False(New ElectronicFiling(w.TaxReturn).ValidateW2c())
            ' Messages must contain an entry with exactly this text.
            Assert.Contains("F499R-2c/W-2c Error", w.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ControlNumberRangeStartsAtItsFromNumber()
        Using w As New W2cFile
            Dim f As New frmControlNumbers(w.TaxReturn)
            ' The grid is bound to the typed control-number table, so a row added to that table is
            ' what btnSave_Click saves.
            Dim t = CType(CType(f.grdRanges.DataSource, DataTable), dsClientData.tblControlNumbersDataTable)
            Dim r = t.NewtblControlNumbersRow()
            ' Only the range bounds are set.
            r.ControlFrom = "000000500" : r.ControlTo = "000000599"
            t.AddtblControlNumbersRow(r)
            W2cFile.Run(f, "btnSave_Click", Nothing, EventArgs.Empty)
            ' Saving fills in the W-2c table name, starts ControlMax at ControlFrom and ties the
            ' row to the company.
            Assert.Equal("tblF499R2cW2c|000000500|1", w.Scalar("SELECT ControlForm || '|' || ControlMax || '|' || EntityID FROM tblControlNumbers"))
        End Using
    End Sub

    <Fact>
    Public Sub ExportsTheCorrectionsAsText()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            ' GetTempFileName creates an empty file, which ExportTo fills; the file is removed
            ' before the asserts.
            Dim file = IO.Path.GetTempFileName()
            ' Call is needed because a VB statement cannot begin with New.
            Call New frmExport(w.TaxReturn).ExportTo(file)
            Dim lines = IO.File.ReadAllLines(file)
            IO.File.Delete(file)
            ' The file has two lines, and the one correction's number appears in the second.
            Assert.Equal(2, lines.Length)
            Assert.Contains("581234567", lines(1))
        End Using
    End Sub

    <Fact>
    Public Sub ElectronicFileToDiskWritesW2cReportForTheSsa()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            w.AddR3AndRange()
            Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "W2cReport_SSA.txt")
            ' A file left from an earlier run is removed so that it cannot pass the check.
            IO.File.Delete(file)
            Dim frm As New frmElectronicFiling(w.TaxReturn)
            W2cFile.Run(frm, "btnSSA_Click", Nothing, EventArgs.Empty)
            Assert.True(frm.DialogResult = DialogResult.OK, String.Join("|", w.Messages))
            ' The record starts with RCA followed by the company ID number from the company row.
            Assert.StartsWith("RCA660123456", IO.File.ReadAllText(file))
            IO.File.Delete(file)
        End Using
    End Sub

    <Fact>
    Public Sub ElectronicFileToDiskForTheTreasuryWritesZerosForAnEmptyStartingDate()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            w.AddR3AndRange()
            ' The 499R-3 starting date is set to NULL.
            w.Sql("UPDATE tblF499R3 SET F499R3OperStartingDate = NULL;")
            Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "W2cReport.txt")
            IO.File.Delete(file)
            W2cFile.Run(New frmElectronicFiling(w.TaxReturn), "btnHacienda_Click", Nothing, EventArgs.Empty)
            Assert.True(IO.File.Exists(file), String.Join("|", w.Messages))
            ' Eight zeros are expected where that date goes, at characters 189 to 196 of the
            ' second line.
            Assert.Equal("00000000", IO.File.ReadAllLines(file)(1).Substring(189, 8))
            IO.File.Delete(file)
        End Using
    End Sub

    <Fact>
    Public Sub PrintsTheTickedRowsBySocialSecurityNumberWhenNoSortIsSaved()
        Using w As New W2cFile
            ' The rows are inserted in descending number order.
            w.AddW2c("582345678", "ORTIZ", 2000, 2500)
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            Dim n = Nav(w)
            For Each r As DataGridViewRow In n.FormsDataGridView.Rows
                r.Cells(n.optSelected.Index).Value = True
            Next
            n.HaciendasCopyToolStripMenuItem1.PerformClick()
            Application.DoEvents() : Threading.Thread.Sleep(200) : Application.DoEvents()
            Dim rpt = Assert.IsType(Of rpt499R_2cW2cCopyA)(W2cFile.Field(w.Previews.Single(), "_report"))
            Dim rows = rpt.DataSource.Tables("tblF499R2cW2c_rpt").Rows.Cast(Of DataRow)
            ' With no saved sort, the report lists the rows ascending by Social Security number.
            Assert.Equal({"581234567", "582345678"}, rows.Select(Function(r) CStr(r("SocialSecurityNo"))))
        End Using
    End Sub

    <Fact>
    Public Sub SearchForFiledW2sTakesAnAsteriskAsTyped()
        Using w As New W2cFile
            w.Sql("INSERT INTO tblEmployees (EmployeeID, EntityID, SocialSecurityNo, FirstName, MiddleName, LastFather, LastMother, Address1, Address2, City, State, ZipCode) VALUES (7, 1, '581234567', 'ANA', 'M', 'RIVERA', '', 'CALLE 1', '', 'SAN JUAN', 'PR', '00901');" &
                  "INSERT INTO tblF499R2W2 (F499R2W2ID, EntityID, F499R2W2EmployeeID, F499R2W2ControlNumber, F499R2W2DatePenStart, F499R2W2Wages, Efiled) VALUES (9, 1, 7, '000000005', '', 1000, -1);")
            Using f As New frmEmployeeSelect(w.TaxReturn)
                ' The asterisk is matched literally rather than as a wildcard, so nothing matches.
                ' A plain surname then finds the filed W-2.
                f.EmployeeSearchTextBox.Text = "ANA*RIVERA"
                W2cFile.Run(f, "EmployeeSearchTextBox_KeyUp", f.EmployeeSearchTextBox, New KeyEventArgs(Keys.Multiply))
                Assert.Equal(0, f.TblF499R2W2NoCorrBindingSource.Count)
                f.EmployeeSearchTextBox.Text = "RIVERA"
                W2cFile.Run(f, "EmployeeSearchTextBox_KeyUp", f.EmployeeSearchTextBox, New KeyEventArgs(Keys.A))
                Assert.Equal(1, f.TblF499R2W2NoCorrBindingSource.Count)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SortSettingsOpenWithStateSaved()
        Using w As New W2cFile
            ' A sort on StateCorr is saved for the W-2c table.
            w.Sql("INSERT INTO tblSortSettings (TableName, FieldName, SortOrder) VALUES ('tblF499R2cW2c', 'StateCorr', 1);")
            Dim hostType = modUtilities.MyHostType
            ' MyHostType is shared across tests; Finally puts it back even when an assert fails.
            modUtilities.MyHostType = modUtilities.ReturnType.PARENT
            Try
                Using f As New frmSettings(New PayrollTaxReturn(w.Path) With {.EntityID = 1})
                    ' The saved sort appears under its description, "State", and five fields are
                    ' offered to sort by.
                    Assert.Equal({"State"}, f.SortSettings.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("Description"))))
                    Assert.Equal(5, f.SortOptions.Items.Count)
                End Using
            Finally
                modUtilities.MyHostType = hostType
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ValidateShowsTheRetirementFundAndCodaErrors()
        Using w As New W2cFile
            Dim id = w.AddW2c("581234567", "TORRES", 1000, 1000)
            ' With wages of 1000 in both columns, a corrected retirement fund of 500 and CODA
            ' plans of 1500 are flagged.
            w.Sql("UPDATE tblF499R2cW2c SET RetirementFundFlag = 1, RetirementFundCorr = 500, ContCODAPlansFlag = 1, ContCODAPlansCorr = 1500;")
            Dim frm As New frmF499R2C_rev0911(w.TaxReturn, id)
            w.Container.Controls.Add(frm)
            ' ValidateData must fail and leave error text on both boxes.
            Assert.False(CBool(W2cFile.Run(frm, "ValidateData")))
            Assert.NotEqual("", frm.CEGerror.GetError(frm.RetirementFundNumericTextBox))
            Assert.NotEqual("", frm.CEGerror.GetError(frm.ContCODAPlansNumericTextBox))
        End Using
    End Sub

    <Fact>
    Public Sub LeavingTheCorrectedAct324BoxComputesItsDifference()
        Using w As New W2cFile
            Dim id = w.AddW2c("581234567", "TORRES", 1000, 1000)
            w.Sql("UPDATE tblF499R2cW2c SET SalActNo324Flag = 1, SalActNo324 = 100, SalActNo324Corr = 100;")
            Dim frm As New frmF499R2C_rev0911(w.TaxReturn, id)
            w.Container.Controls.Add(frm)
            frm.SalActNo324CorrNumericTextBox.Text = "400.00"
            ' OnValidating is raised on the box itself, so the form's Validating handler runs as
            ' it would when focus leaves. The other tests call that handler by name instead.
            GetType(Control).GetMethod("OnValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.SalActNo324CorrNumericTextBox, {New System.ComponentModel.CancelEventArgs})
            ' 400 - 100 = 300.
            Assert.Equal(300D, frm.DsClientData.tblF499R2cW2c(0).SalActNo324Diff)
        End Using
    End Sub
End Class
