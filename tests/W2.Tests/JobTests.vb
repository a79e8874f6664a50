Imports System.Reflection
Imports GarmeVel
Imports Xunit

''' <summary>One test per job of the W-2 plugin, run through its own code on a company file.</summary>
Public Class JobTests

    ''' <summary>
    ''' Asks the plugin for its control for the fixture's tax return and places it in the host
    ''' container, as the host would. On a file with no W-2, the container afterwards also holds a
    ''' new W-2 form.
    ''' </summary>
    Private Shared Function Nav(ByVal w As W2File) As NavigationControl
        Dim n = CType(w.Plugin.RelatedControl(w.TaxReturn), NavigationControl)
        w.Container.Controls.Add(n)
        Return n
    End Function

    ''' <summary>
    ''' Invokes a private or protected instance method by name, so tests can fire event handlers and
    ''' form routines without real input. The lookup starts from the object's runtime type, a public
    ''' method is not found by these flags, and exceptions from the method arrive wrapped in
    ''' TargetInvocationException.
    ''' </summary>
    Private Shared Function Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    <Fact>
    Public Sub RegistersInTheW2Slot()
        Using w As New W2File
            Assert.Equal(PluginInterface3.IELReturnTypeEnum.W2, w.Plugin.ReturnType)
        End Using
    End Sub

    <Fact>
    Public Sub ListShowsTheFileW2sAndSearchSelectsAll()
        Using w As New W2File
            w.AddW2("581234567", "TORRES", 1000)
            w.AddW2("582345678", "ORTIZ", 2000)
            Dim n = Nav(w)
            ' The list's full name puts both last names first, then a comma and the first name, as
            ' the expected prefix shows.
            Assert.Equal(2, n.DsClientData.tblF499R2W2GridView.Count)
            Assert.Contains(n.DsClientData.tblF499R2W2GridView, Function(r) r.CompleteName.StartsWith("ORTIZ RIVERA, JUAN"))
            ' Select All must set IsSelected on every row of the grid view table.
            n.btnSelectAll.PerformClick()
            Assert.All(n.DsClientData.tblF499R2W2GridView, Sub(r) Assert.True(r.IsSelected))
        End Using
    End Sub

    <Fact>
    Public Sub ListSearchTakesAnAsteriskAsTyped()
        Using w As New W2File
            w.AddW2("581234567", "TORRES", 1000)
            w.AddW2("582345678", "ORTIZ", 2000)
            Dim n = Nav(w)
            n.EmployeeSearchTextBox.Text = "ORTIZ*RIVERA"
            ' The KeyUp handler is called directly, since no key is really pressed. With the
            ' asterisk typed the search matches nothing, because no stored name holds a literal
            ' asterisk; the single surname then matches one W-2.
            Run(n, "EmployeeSearchTextBox_KeyUp", n.EmployeeSearchTextBox, New KeyEventArgs(Keys.Multiply))
            Assert.Equal(0, n.TblF499R2W2GridViewBindingSource.Count)
            n.EmployeeSearchTextBox.Text = "ORTIZ"
            Run(n, "EmployeeSearchTextBox_KeyUp", n.EmployeeSearchTextBox, New KeyEventArgs(Keys.Z))
            Assert.Equal(1, n.TblF499R2W2GridViewBindingSource.Count)
        End Using
    End Sub

    <Fact>
    Public Sub NewW2OpensByItselfValidatesAndSaves()
        Using w As New W2File
            Nav(w)
            ' Single also checks that exactly one W-2 form was opened.
            Dim f = w.Container.Controls.OfType(Of frmF499W2_rev11).Single()
            ' Saving the empty form must flag the first name box and write no W-2.
            f.btnSave.PerformClick()
            Assert.NotEqual("", f.CEGerror.GetError(f.FirstNameTextBox))
            Assert.Equal(0L, CLng(w.Scalar("SELECT COUNT(*) FROM tblF499R2W2")))

            f.SocialSecurityNoMaskedTextBox.Text = "581234567" : f.FirstNameTextBox.Text = "ANA" : f.LastFatherTextBox.Text = "COLON"
            f.Address1TextBox.Text = "CALLE 2" : f.CityTextBox.Text = "PONCE" : f.StateTextBox.Text = "PR" : f.ZipCodeMaskedTextBox.Text = "00716"
            f.F499R2W2WagesNumericTextBox.Text = "30000" : f.F499R2W2TaxWithheldNumericTextBox.Text = "1500"
            f.F499R2W2SocSecWagesNumericTextBox.Text = "30000" : f.F499R2W2SocSecTaxWithheldNumericTextBox.Text = "1860"
            f.F499R2W2MedWagesTipsNumericTextBox.Text = "30000" : f.F499R2W2MedTaxWithheldNumericTextBox.Text = "435"
            ' ValidateChildren pushes the typed boxes into their bound data, as leaving each box
            ' would. ComputeForm is then run so derived amounts are current before Save.
            f.ValidateChildren()
            Run(f, "ComputeForm")
            f.btnSave.PerformClick()
            ' The saved W-2 is found through its employee, since the test does not know the new
            ' form's ID.
            Dim id = CInt(w.Scalar("SELECT F499R2W2ID FROM tblF499R2W2 INNER JOIN tblEmployees ON F499R2W2EmployeeID = EmployeeID WHERE FirstName = 'ANA'"))

            ' A second form opened by ID loads from the file, proving the name and wages were
            ' written rather than only held in the first form.
            Dim again As New frmF499W2_rev11(w.TaxReturn, id)
            w.Container.Controls.Add(again)
            Assert.Equal("COLON", again.LastFatherTextBox.Text)
            Assert.Equal(30000D, again.DsClientData.tblF499R2W2(0).F499R2W2Wages)
        End Using
    End Sub

    ''' <summary>A new W-2 saved by printing, then deleted on the same screen, leaves no statement or employee behind.</summary>
    <Fact>
    Public Sub DeletesANewW2AfterPrintSavedIt()
        Using w As New W2File
            Nav(w)
            Dim f = w.Container.Controls.OfType(Of frmF499W2_rev11).Single()
            f.SocialSecurityNoMaskedTextBox.Text = "581234567" : f.FirstNameTextBox.Text = "ANA" : f.LastFatherTextBox.Text = "COLON"
            f.Address1TextBox.Text = "CALLE 2" : f.CityTextBox.Text = "PONCE" : f.StateTextBox.Text = "PR" : f.ZipCodeMaskedTextBox.Text = "00716"
            f.F499R2W2WagesNumericTextBox.Text = "30000" : f.F499R2W2TaxWithheldNumericTextBox.Text = "1500"
            f.ValidateChildren()
            Run(f, "ComputeForm")
            ' Printing a new W-2 saves it first, so one row exists. Deleting on the same form must
            ' then remove that row and the employee the save created.
            f.btnPrint.PerformClick()
            Assert.Equal(1L, CLng(w.Scalar("SELECT COUNT(*) FROM tblF499R2W2")))
            f.btnDelete.PerformClick()
            Assert.Equal(0L, CLng(w.Scalar("SELECT COUNT(*) FROM tblF499R2W2")))
            Assert.Equal(0L, CLng(w.Scalar("SELECT COUNT(*) FROM tblEmployees WHERE SocialSecurityNo = '581234567'")))
        End Using
    End Sub

    <Fact>
    Public Sub SpaceInTheNameKeepsTheState()
        Using w As New W2File
            Dim f As New frmF499W2_rev11(w.TaxReturn, w.AddW2("581234567", "TORRES", 1000))
            w.Container.Controls.Add(f)
            ' A space typed in the first name box is passed to the key press handler, and the
            ' state box, loaded as PR, must keep its value.
            Run(f, "VerifyLetter_KeyPress", f.FirstNameTextBox, New KeyPressEventArgs(" "c))
            Assert.Equal("PR", f.StateTextBox.Text)
        End Using
    End Sub

    ''' <summary>Retirement with CODA is refused and both boxes zeroed; CODA typed again is saved with retirement 0.</summary>
    <Fact>
    Public Sub CodaWithRetirementZeroesBothAndSavesTheZero()
        Using w As New W2File
            Dim id = w.AddW2("581234567", "TORRES", 1000)
            Dim f As New frmF499W2_rev11(w.TaxReturn, id)
            w.Container.Controls.Add(f)
            ' Both retirement and CODA are set. Save refuses this with a message in either
            ' language and zeroes both boxes.
            f.F499R2W2RetirementFundNumericTextBox.Text = "400" : f.F499R2W2ContCODAPlansNumericTextBox.Text = "600"
            f.ValidateChildren()
            f.btnSave.PerformClick()
            Assert.Contains(w.Messages, Function(m) m.Contains("NO puede incluir Fondo de Retiro") OrElse m.Contains("can NOT have Retirement Fund"))
            ' Only CODA is typed again. WriteValue pushes it into the bound row without
            ' ValidateChildren, so Save stores CODA 600 with retirement left at 0.
            f.F499R2W2ContCODAPlansNumericTextBox.Text = "600"
            f.F499R2W2ContCODAPlansNumericTextBox.DataBindings("Text").WriteValue()
            f.btnSave.PerformClick()
            Assert.Equal(0D, CDec(w.Scalar("SELECT F499R2W2RetirementFund FROM tblF499R2W2")))
            Assert.Equal(600D, CDec(w.Scalar("SELECT F499R2W2ContCODAPlans FROM tblF499R2W2")))
        End Using
    End Sub

    <Fact>
    Public Sub DeletesBlankThenSelectedW2s()
        Using w As New W2File
            ' Wages of 0 put zero in all three amount boxes AddW2 fills, making this the blank
            ' W-2. DeleteBlank must remove it alone, leaving one.
            w.AddW2("581234567", "TORRES", 0)
            w.AddW2("582345678", "ORTIZ", 2000)
            Dim n = Nav(w)
            ' Handlers are called with no sender, so they must work without one.
            Run(n, "DeleteBlankToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Equal(1L, CLng(w.Scalar("SELECT COUNT(*) FROM tblF499R2W2")))
            n.btnSelectAll.PerformClick()
            Run(n, "DeleteSelectedFormsToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Equal(0L, CLng(w.Scalar("SELECT COUNT(*) FROM tblF499R2W2")))
        End Using
    End Sub

    ''' <summary>Deleting W-2s under the IEL host, on the form or selected in the list, deletes only the deleted forms' own employees; an e-filed form stays with its employee.</summary>
    <Fact>
    Public Sub DeletingW2sKeepsFiledFormsAndOtherEmployees()
        Using w As New W2File
            Dim filed = w.AddW2("581234567", "TORRES", 1000)
            Dim f As New frmF499W2_rev11(w.TaxReturn, w.AddW2("582345678", "ORTIZ", 2000))
            ' The first W-2 is marked filed (-1, the value VB uses for True). A second employee
            ' with the same Social Security number is put under entity 2, so the checks below show
            ' whether deletion reaches another entity's employee.
            w.Sql("UPDATE tblF499R2W2 SET Efiled = -1 WHERE F499R2W2ID = " & filed & ";" &
                  "INSERT INTO tblEmployees (EntityID, SocialSecurityNo, FirstName, LastFather) VALUES (2, '582345678', 'JUAN', 'ORTIZ');")
            w.Container.Controls.Add(f)
            ' The second W-2 is deleted on its form. A new W-2 for the same number is then added
            ' and deleted from the list with every row selected, the filed one included.
            f.btnDelete.PerformClick()
            w.AddW2("582345678", "ORTIZ", 3000)
            Dim n = Nav(w)
            n.btnSelectAll.PerformClick()
            Run(n, "DeleteSelectedFormsToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            ' Only the filed W-2 is left, its employee is left once, and the only employee with
            ' the second number is entity 2's.
            Assert.Equal(CLng(filed), CLng(w.Scalar("SELECT F499R2W2ID FROM tblF499R2W2")))
            Assert.Equal(1L, CLng(w.Scalar("SELECT COUNT(*) FROM tblEmployees WHERE SocialSecurityNo = '581234567'")))
            Assert.Equal(2L, CLng(w.Scalar("SELECT EntityID FROM tblEmployees WHERE SocialSecurityNo = '582345678'")))
        End Using
    End Sub

    ''' <summary>Under the IEL host the blank form opens from the host's own Templates folder.</summary>
    <Fact>
    Public Sub PrintsTheBlankFormFromTheHostsTemplates()
        Using w As New W2File
            ' The Templates folder is made in the fixture's ApplicationPath, and the blank PDF is
            ' copied in from two levels up. No assertion follows, so the test fails only through
            ' an exception or an error box that Dispose reports.
            Dim dir = IO.Directory.CreateDirectory(IO.Path.Combine(w.ApplicationPath, "Templates")).FullName
            IO.File.Copy(IO.Path.Combine(w.ApplicationPath, "..", "..", "Templates", "F499W2_rev07_CopyBC.pdf"), IO.Path.Combine(dir, "F499W2_rev07_CopyBC.pdf"), True)
            Dim n = Nav(w)
            Run(n, "PrintBlankReturnToolStripMenuItem_Click", Nothing, EventArgs.Empty)
        End Using
    End Sub

    <Fact>
    Public Sub AddsW2ForAnEmployeeWithoutOne()
        Using w As New W2File
            w.AddW2("581234567", "TORRES", 1000)
            w.Sql("INSERT INTO tblEmployees (EntityID, SocialSecurityNo, FirstName, LastFather) VALUES (1, '583456789', 'LUIS', 'VEGA');")
            ' The list holds employees without a W-2. The employee AddW2 made has one, so only the
            ' employee inserted directly appears.
            Dim f As New frmEmployeeSelect(w.TaxReturn)
            f.Show()
            Assert.Equal("583456789", f.DsClientData.tblEmployeesNoW2.Single().SocialSecurityNo)
            f.DsClientData.tblEmployeesNoW2(0).IsSelected = True
            ' Adding the selected employee closes the form with OK and creates its W-2, making
            ' two.
            f.btnAdd.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Assert.Equal(2L, CLng(w.Scalar("SELECT COUNT(*) FROM tblF499R2W2")))
            f.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub TransfersPayrollWithSocialSecurityCap()
        Using w As New W2File
            ' One payroll falls inside the requested period and one after it, so the second one's
            ' 7777 must not reach the W-2.
            w.Sql("INSERT INTO tblEmployees (EntityID, SocialSecurityNo, FirstName, LastFather) VALUES (1, '583456789', 'LUIS', 'VEGA');" &
                  "INSERT INTO tblPayroll (EntityID, PayrollDate) VALUES (1, '2011-06-30');" &
                  "INSERT INTO tblPayrollDetail (PayrollID, EmployeeID, Wages, Commissions, Allowances, Tips, ContCODAPlans, TaxWithheld) VALUES (1, 1, 120000, 2000, 0, 1000, 5000, 9000);" &
                  "INSERT INTO tblPayroll (EntityID, PayrollDate) VALUES (1, '2012-01-15');" &
                  "INSERT INTO tblPayrollDetail (PayrollID, EmployeeID, Wages) VALUES (2, 1, 7777);")
            Assert.True(modTransferToReturn.FillReturn(w.TaxReturn, 1, "1/1/2011", "12/31/2011"))
            ' The expected wages of 115000 equal 120000 less the 5000 CODA. The Medicare 118000 is
            ' 3000 more, the sum of 2000 commissions and 1000 tips. Social Security is held at the
            ' cap of 106800, below the Medicare figure.
            Assert.Equal(115000D, CDec(w.Scalar("SELECT F499R2W2Wages FROM tblF499R2W2")))
            Assert.Equal(118000D, CDec(w.Scalar("SELECT F499R2W2MedWagesTips FROM tblF499R2W2")))
            Assert.Equal(106800D, CDec(w.Scalar("SELECT F499R2W2SocSecWages FROM tblF499R2W2")))
        End Using
    End Sub

    <Fact>
    Public Sub ImportsRowsAndUndoesTheBatch()
        Using w As New W2File
            Dim n = Nav(w)
            Dim data As New dsImport.F499R2W2ImportLayoutDataTable
            For Each ssn In {"581234567", "582345678", "583456789"}
                Dim r = data.NewF499R2W2ImportLayoutRow()
                ' Every column is set to "0" first, so columns not given a value below still hold
                ' a number-like value.
                For Each c As DataColumn In data.Columns
                    r(c) = "0"
                Next
                r.SocialSecurityNo = ssn : r.FirstName = "ANA" : r.LastFather = "COLON" : r.LastMother = "" : r.MiddleName = "" : r.Address1 = "CALLE 2"
                ' The third row's ZIP carries four extra digits to check that form is accepted.
                ' Wages come as text and must be read as 1000.5.
                r.Address2 = "" : r.City = "PONCE" : r.State = "PR" : r.ZipCode = If(ssn.EndsWith("9"), "00716-1234", "00716") : r.DatePenStart = "" : r.GroupCode = "" : r.Wages = "1000.50"
                data.AddF499R2W2ImportLayoutRow(r)
            Next
            ' The import handler is called directly with the layout table, and its three rows must
            ' become three W-2s in the list.
            Run(n, "ProcessPayeeImportData", data, 0)
            Assert.Equal(3, n.DsClientData.tblF499R2W2GridView.Count)
            Assert.Equal(1000.5D, CDec(w.Scalar("SELECT MAX(F499R2W2Wages) FROM tblF499R2W2")))
            Dim batch As New frmImportBatch(w.TaxReturn)
            batch.Show()
            ' The current cell is put on the delete button column of the first batch row, then the
            ' click handler is called as a click there would call it. Any confirmation box is
            ' answered by the fixture's timer.
            batch.TblImportLogDataGridView.CurrentCell = batch.TblImportLogDataGridView(batch.btnDeleteBatch.Index, 0)
            Run(batch, "TblImportLogDataGridView_CellClick", batch.TblImportLogDataGridView, New DataGridViewCellEventArgs(batch.btnDeleteBatch.Index, 0))
            ' Undoing the batch must remove its W-2s and also the employees it created, so the two
            ' counts must sum to zero.
            Assert.Equal(0L, CLng(w.Scalar("SELECT COUNT(*) FROM tblF499R2W2")) + CLng(w.Scalar("SELECT COUNT(*) FROM tblEmployees")))
            batch.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ImportsAFixedWidthTextFile()
        Using w As New W2File
            Dim n = Nav(w)
            Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
            IO.Directory.CreateDirectory(dir)
            ' The plugin writes schema.ini describing w2.txt in the new folder, and the pattern
            ' pulls each column's name and width from it in order.
            n.CreateSchemaFileIEL(False, dir, "w2.txt")
            Dim values As New Dictionary(Of String, String) From {{"FirstName", "ANA"}, {"LastFather", "COLON"}, {"SocialSecurityNo", "581234567"},
                {"Address1", "CALLE 2"}, {"City", "PONCE"}, {"State", "PR"}, {"ZipCode", "00716"}, {"Wages", "1000.50"}}
            Dim line As New Text.StringBuilder
            For Each m As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(IO.File.ReadAllText(IO.Path.Combine(dir, "schema.ini")), "Col\d+=(\w+) Char Width (\d+)")
                Dim v As String = Nothing
                ' Columns given no value get "0" when 11 wide and a blank otherwise, and every
                ' value is padded to its width. The total of 503 checks that the line matches the
                ' layout.
                If Not values.TryGetValue(m.Groups(1).Value, v) Then v = If(CInt(m.Groups(2).Value) = 11, "0", "")
                line.Append(v.PadRight(CInt(m.Groups(2).Value)))
            Next
            Assert.Equal(503, line.Length)
            IO.File.WriteAllText(IO.Path.Combine(dir, "w2.txt"), line.ToString() & vbCrLf)
            Dim data As New dsImport
            ' The Jet text driver treats the folder as the database and w2.txt as a table, reading
            ' it by the schema.ini beside it.
            Using cn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dir & ";Extended Properties=""text;HDR=Yes;"";")
                cn.Open()
                Dim da As New OleDb.OleDbDataAdapter(New OleDb.OleDbCommand("Select * From [w2.txt]", cn))
                da.Fill(data.F499R2W2ImportLayout)
            End Using
            Run(n, "ProcessPayeeImportData", data.F499R2W2ImportLayout, 1)
            IO.Directory.Delete(dir, True)
            ' No report preview may appear during the import, and the wages must arrive as 1000.5.
            Assert.DoesNotContain(w.Messages, Function(m) m.StartsWith("Report"))
            Assert.Equal(1000.5D, CDec(w.Scalar("SELECT F499R2W2Wages FROM tblF499R2W2")))
        End Using
    End Sub

    <Fact>
    Public Sub ImportTemplateHasTheImportLayout()
        ' The Excel template stored as a resource is written to a temp file, read back with the
        ' import reader and checked against the import layout. MissingColumns becomes the failure
        ' message.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xls")
        IO.File.WriteAllBytes(file, GarmeVel.My.Resources.import_499r2w2_rev20071212)
        Dim import As New VALRENO.Utilities.ImportFromExcel
        import.ImportData(file)
        IO.File.Delete(file)
        Assert.True(import.Imported)
        Assert.True(import.IsValidLayout(New dsImport.F499R2W2ImportLayoutDataTable), import.MissingColumns)
    End Sub

    <Fact>
    Public Sub AssignsControlNumbersFromTheRange()
        Using w As New W2File
            w.AddW2("582345678", "ORTIZ", 2000)
            w.AddW2("581234567", "TORRES", 1000)
            w.Sql("INSERT INTO tblControlNumbers (EntityID, ControlForm, ControlFrom, ControlTo, ControlMax) VALUES (1, 'tblF499R2W2', '000000100', '000000199', '000000100');")
            Assert.True(New ControlNumbers(w.TaxReturn).AssignControlNumbers())
            ' The W-2 for 581234567 gets the first number although it was added second, so numbers
            ' do not follow insertion order.
            Assert.Equal("000000100", w.Scalar("SELECT F499R2W2ControlNumber FROM tblF499R2W2 INNER JOIN tblEmployees ON F499R2W2EmployeeID = EmployeeID WHERE SocialSecurityNo = '581234567'"))
            ' ControlMax holds the next free number: 100 before, 102 after two numbers were handed
            ' out.
            Assert.Equal("000000102", w.Scalar("SELECT ControlMax FROM tblControlNumbers"))
            Dim n = Nav(w)
            ' Reset clears every control number again.
            Run(n, "ResetControlNumbersToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Equal(0L, CLng(w.Scalar("SELECT COUNT(*) FROM tblF499R2W2 WHERE F499R2W2ControlNumber <> ''")))
        End Using
    End Sub

    <Fact>
    Public Sub AssignsControlNumbersOnlyFromTheEntitysOwnRanges()
        Using w As New W2File
            w.AddW2("581234567", "TORRES", 1000)
            ' Entity 2's range is inserted first, yet entity 1's W-2 takes a number from its own
            ' range, and entity 2's ControlMax stays 000000001.
            w.Sql("INSERT INTO tblControlNumbers (EntityID, ControlForm, ControlFrom, ControlTo, ControlMax) VALUES (2, 'tblF499R2W2', '000000001', '000000099', '000000001');" &
                  "INSERT INTO tblControlNumbers (EntityID, ControlForm, ControlFrom, ControlTo, ControlMax) VALUES (1, 'tblF499R2W2', '000000100', '000000199', '000000100');")
            Assert.True(New ControlNumbers(w.TaxReturn).AssignControlNumbers())
            Assert.Equal("000000100", w.Scalar("SELECT F499R2W2ControlNumber FROM tblF499R2W2"))
            Assert.Equal("000000001", w.Scalar("SELECT ControlMax FROM tblControlNumbers WHERE EntityID = 2"))
        End Using
    End Sub

    <Fact>
    Public Sub ReassignsFiledFormsUpToTheLastNumberOfTheRange()
        Using w As New W2File
            w.AddW2("581234567", "TORRES", 1000)
            w.AddW2("582345678", "ORTIZ", 2000)
            ' Both W-2s are filed with an old number outside the range 100 to 101. Reassigning
            ' gives the second one 101, the last of the range, and ControlMax ends one past the
            ' end at 102.
            w.Sql("UPDATE tblF499R2W2 SET Efiled = -1, F499R2W2ControlNumber = '000000050';" &
                  "INSERT INTO tblControlNumbers (EntityID, ControlForm, ControlFrom, ControlTo, ControlMax) VALUES (1, 'tblF499R2W2', '000000100', '000000101', '000000100');")
            Assert.True(New ControlNumbers(w.TaxReturn).ReAssignControlNumbers())
            Assert.Equal("000000101", w.Scalar("SELECT F499R2W2ControlNumber FROM tblF499R2W2 INNER JOIN tblEmployees ON F499R2W2EmployeeID = EmployeeID WHERE SocialSecurityNo = '582345678'"))
            Assert.Equal("000000102", w.Scalar("SELECT ControlMax FROM tblControlNumbers"))
        End Using
    End Sub

    <Fact>
    Public Sub SavesControlNumberRanges()
        Using w As New W2File
            Dim f As New frmControlNumbers(w.TaxReturn)
            f.Show()
            ' New rows are turned off so the grid's placeholder row is not part of the data, and
            ' the range is added straight to the data table.
            f.TblControlNumbersDataGridView.AllowUserToAddRows = False
            f.DsClientData.tblControlNumbers.AddtblControlNumbersRow(1, "", "", "100", "199", "")
            Run(f, "ComputeTotal")
            f.btnSave.PerformClick()
            ' The typed 100 and 199 are saved as nine digits with leading zeros, and ControlMax
            ' starts at the From value.
            Assert.Equal("000000100", w.Scalar("SELECT ControlMax FROM tblControlNumbers WHERE ControlForm = 'tblF499R2W2' AND ControlTo = '000000199'"))
            f.Dispose()
        End Using
    End Sub

    ''' <summary>A restart confirmed on the first of two used ranges is saved and renumbers the filed form, though the later range is unchanged.</summary>
    <Fact>
    Public Sub SavesARestartConfirmedOnAnEarlierRange()
        Using w As New W2File
            w.AddW2("581234567", "TORRES", 1000)
            ' The first range has handed out 100 (ControlMax 101), which the filed W-2 holds. Its
            ' From is moved to 150, a restart whose confirmation box the timer answers Yes.
            w.Sql("UPDATE tblF499R2W2 SET Efiled = -1, F499R2W2ControlNumber = '000000100';" &
                  "INSERT INTO tblControlNumbers (EntityID, ControlForm, ControlFrom, ControlTo, ControlMax) VALUES (1, 'tblF499R2W2', '000000100', '000000199', '000000101');" &
                  "INSERT INTO tblControlNumbers (EntityID, ControlForm, ControlFrom, ControlTo, ControlMax) VALUES (1, 'tblF499R2W2', '000000300', '000000399', '000000300');")
            Dim f As New frmControlNumbers(w.TaxReturn)
            f.Show()
            f.DsClientData.tblControlNumbers(0).ControlFrom = "150"
            Run(f, "ComputeTotal")
            f.btnSave.PerformClick()
            ' The filed W-2 now carries the restart number, though the second range was not
            ' touched.
            Assert.Equal("000000150", w.Scalar("SELECT F499R2W2ControlNumber FROM tblF499R2W2"))
            f.Dispose()
        End Using
    End Sub

    ''' <summary>A new end typed for a range with no number handed out is saved.</summary>
    <Fact>
    Public Sub SavesANewEndOfAnUnusedRange()
        Using w As New W2File
            w.Sql("INSERT INTO tblControlNumbers (EntityID, ControlForm, ControlFrom, ControlTo, ControlMax) VALUES (1, 'tblF499R2W2', '000000100', '000000199', '000000100');")
            Dim f As New frmControlNumbers(w.TaxReturn)
            f.Show()
            ' No number was handed out (ControlMax equals From), so the end may change, and 299 is
            ' saved padded to nine digits.
            f.DsClientData.tblControlNumbers(0).ControlTo = "299"
            Run(f, "ComputeTotal")
            f.btnSave.PerformClick()
            Assert.Equal("000000299", w.Scalar("SELECT ControlTo FROM tblControlNumbers"))
            f.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ControlNumberRanges_RefuseAFromThatIsNoNumber()
        Using w As New W2File
            Dim f As New frmControlNumbers(w.TaxReturn)
            f.Show()
            ' ABC typed in the new row's From cell (column 2), and the cell left before To is typed.
            Dim grid = f.TblControlNumbersDataGridView
            grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(2)
            grid.BeginEdit(True)
            grid.EditingControl.Text = "ABC"
            grid.NotifyCurrentCellDirty(True)
            ' EndEdit returns False when the cell's validation refuses the value, and the data
            ' table must then hold no such row.
            Assert.False(grid.EndEdit())
            Assert.Empty(f.DsClientData.tblControlNumbers.Select("ControlFrom = 'ABC'"))
            f.Dispose()
        End Using
    End Sub

    ''' <summary>A new range given a From and no To is not saved.</summary>
    <Fact>
    Public Sub DropsANewRangeWithNoTo()
        Using w As New W2File
            Dim f As New frmControlNumbers(w.TaxReturn)
            f.Show()
            ' 300 typed in the new row's From cell (column 2), and Save clicked before To is typed.
            Dim grid = f.TblControlNumbersDataGridView
            grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(2)
            grid.BeginEdit(True)
            grid.EditingControl.Text = "300"
            grid.NotifyCurrentCellDirty(True)
            ' The cell edit is committed, but the row has no To, so Save must write nothing.
            grid.EndEdit()
            f.btnSave.PerformClick()
            Assert.Equal(0L, CLng(w.Scalar("SELECT COUNT(*) FROM tblControlNumbers")))
            f.Dispose()
        End Using
    End Sub

    ''' <summary>A range typed and the grid's empty new row clicked before Save: only the range is saved.</summary>
    <Fact>
    Public Sub DropsTheEmptyNewRowClickedBeforeSave()
        Using w As New W2File
            Dim f As New frmControlNumbers(w.TaxReturn)
            f.Show()
            ' 100 and 199 typed in the new row's From and To cells (columns 2 and 3).
            Dim grid = f.TblControlNumbersDataGridView
            grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(2)
            For Each typed In {"100", "199"}
                grid.BeginEdit(True)
                grid.EditingControl.Text = typed
                grid.NotifyCurrentCellDirty(True)
                grid.EndEdit()
                ' After each value the current cell moves to To, so the first pass types From and
                ' the second pass types To.
                grid.CurrentCell = grid.Rows(grid.CurrentCell.RowIndex).Cells(3)
            Next
            ' A click in the From cell of the grid's empty new row is simulated through its
            ' protected mouse methods, as a user clicking there before Save would. Save must still
            ' store only the typed range.
            Dim cell = grid.GetCellDisplayRectangle(2, grid.NewRowIndex, False)
            Dim click As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)
            Run(grid, "OnMouseDown", click)
            Run(grid, "OnMouseUp", click)
            f.btnSave.PerformClick()
            Assert.Equal(1L, CLng(w.Scalar("SELECT COUNT(*) FROM tblControlNumbers")))
            f.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub RoundsOrTruncatesByTheSetting()
        Using w As New W2File
            w.AddW2("581234567", "TORRES", 1000.456D)
            Dim n = Nav(w)
            ' The setting is changed on the shared settings object; Truncate cuts 1000.456 to
            ' 1000.45.
            GarmeVel.My.MySettings.Default.RoundBehaviorPAY = "Truncate"
            Run(n, "RoundTruncateAmountsToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Equal(1000.45D, CDec(w.Scalar("SELECT F499R2W2Wages FROM tblF499R2W2")))
            ' The wages are reset to 1000.456, so Round gives 1000.46 instead of acting on the
            ' truncated value.
            w.Sql("UPDATE tblF499R2W2 SET F499R2W2Wages = 1000.456")
            GarmeVel.My.MySettings.Default.RoundBehaviorPAY = "Round"
            Run(n, "RoundTruncateAmountsToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Equal(1000.46D, CDec(w.Scalar("SELECT F499R2W2Wages FROM tblF499R2W2")))
        End Using
    End Sub

    ''' <summary>
    ''' The host's W-2 filing: validation (its query names the seven hidden columns, held in the file),
    ''' control numbers, records of 512 characters (no second address line, no e-mail), the forms marked filed.
    ''' </summary>
    <Fact>
    Public Sub GetElectronicFileDataWritesTheRecordsAndMarksTheFormsFiled()
        Using w As New W2File
            w.AddW2("581234567", "TORRES", 1000.5D)
            w.AddW2("582345678", "ORTIZ", 2000)
            w.Sql("INSERT INTO tblControlNumbers (EntityID, ControlForm, ControlFrom, ControlTo, ControlMax) VALUES (1, 'tblF499R2W2', '000000100', '000000199', '000000100');UPDATE tblBasicInfo SET PostalAddress2 = NULL, ContactEmail = NULL;")
            ' Records are split on CRLF or LF. The expected list has twelve entries, so the output
            ' must not end in a line break, which would add an empty record.
            Dim lines = w.Plugin.GetElectronicFileData(w.TaxReturn).Split({vbCrLf, vbLf}, StringSplitOptions.None)
            ' There is one RW, RO and RS group per W-2, between the opening RA and RE and the
            ' closing RT, RU, RV and RF.
            Assert.Equal("RA RE RW RO RS RW RO RS RT RU RV RF", String.Join(" ", lines.Select(Function(l) l.Substring(0, 2))))
            Assert.All(lines, Sub(l) Assert.Equal(512, l.Length))
            Assert.StartsWith("RW581234567JUAN", lines(2))
            ' Offset 209, 11 characters long, holds the first W-2's 1000.50 as cents, 100050,
            ' zero-filled to eleven digits.
            Assert.Equal("00000100050", lines(2).Substring(209, 11))
            ' After filing, both W-2s are marked filed (-1) and carry a control number.
            Assert.Equal(2L, CLng(w.Scalar("SELECT COUNT(*) FROM tblF499R2W2 WHERE Efiled = -1 AND F499R2W2ControlNumber <> ''")))
        End Using
    End Sub

    <Fact>
    Public Sub SavesSortSettings()
        Using w As New W2File
            Dim f As New frmSettings(w.TaxReturn)
            f.Show()
            ' The second sort option must be saved as SocialSecurityNo in the first sort position.
            f.SortOptions.SelectedIndex = 1
            f.cmdSelect.PerformClick()
            f.cmdClose.PerformClick()
            Assert.Equal("SocialSecurityNo", w.Scalar("SELECT FieldName FROM tblSortSettings WHERE TableName = 'tblF499R2W2' AND SortOrder = 1"))
        End Using
    End Sub

    <Fact>
    Public Sub ExportsToTheExcelTemplate()
        Using w As New W2File
            w.AddW2("581234567", "TORRES", 1000.5D)
            Dim ds As New dsClientData
            ' The adapter is pointed at the fixture's connection and filled for entity 1.
            Dim ta As New dsClientDataTableAdapters.tblExportF499R2W2TableAdapter With {.Connection = w.Connection}
            ta.Fill(ds.tblExportF499R2W2, 1)
            ' Only columns found in both the export layout and the export query are kept, in
            ' layout order.
            Dim keep = ds.ExportF499R2W2Layout.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).Where(Function(c) ds.tblExportF499R2W2.Columns.Contains(c))
            Dim data = ds.tblExportF499R2W2.DefaultView.ToTable(False, keep.ToArray())
            Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xls")
            ' ExportToExcel is private and takes a data reader and a file path; it must report
            ' success.
            Assert.True(CBool(Run(New frmExport(w.TaxReturn), "ExportToExcel", data.CreateDataReader(), file)))
            Using stream = IO.File.OpenRead(file)
                Dim sheet = New NPOI.HSSF.UserModel.HSSFWorkbook(stream).GetSheet("ExportF499R2W2")
                ' Row 0 holds the column names, so the Social Security column is found by its
                ' header and read from row 1, the first data row.
                Dim col = sheet.GetRow(0).Cells.First(Function(c) c.StringCellValue = "SocialSecurityNo").ColumnIndex
                Assert.Equal("581234567", sheet.GetRow(1).GetCell(col).ToString())
            End Using
            IO.File.Delete(file)
        End Using
    End Sub

    <Fact>
    Public Sub DividesAmountsIntoBoxesUnderACommaDecimalCulture()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' Spanish culture uses a comma as decimal separator, and the split into boxes must not
            ' change under it.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
            Dim ds As New DataSet
            ' The caption d8 gives eight box columns, named Wages_1 to Wages_8 in the result.
            ds.Tables.Add("Amounts").Columns.Add("Wages", GetType(Decimal)).Caption = "d8"
            ds.Tables("Amounts").Rows.Add(1234.5D)
            Dim boxes = New DivideByFields().CreateDividedDS(ds, "Amounts")
            ' 1234.5 becomes the cents 123450, right-aligned in eight boxes with two blanks before
            ' it.
            Assert.Equal("  123450", String.Concat(Enumerable.Range(1, 8).Select(Function(i) CStr(boxes.Rows(0)("Wages_" & i)))))
        Finally
            ' The thread's culture is restored even when an assertion fails.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Theory>
    <InlineData("581234567", True)>
    <InlineData("000123456", False)>
    <InlineData("123456789", False)>
    <InlineData("345678901", False)>
    <InlineData("777777772", False)>
    Public Sub SocialSecurityNumberRules(ByVal ssn As String, ByVal valid As Boolean)
        ' ValidSocialSecurity must accept one of these numbers and refuse the other four.
        Assert.Equal(valid, modUtilities.ValidSocialSecurity(ssn))
    End Sub
End Class
