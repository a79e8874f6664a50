Imports GarmeVel
Imports Xunit

''' <summary>
''' The 480.30 jobs as the main menu's button runs them: the side panel on the company file (which
''' under IEL transfers the stored 480.6C and opens the form), the editor, the other transfers, the
''' electronic file and the print.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Adds a new side panel on each call; under IEL the panel's loading already transfers and
    ''' opens the form.
    ''' </summary>
    Private Shared Function Nav(ByVal f As F48030File) As NavigationControl
        Return f.Nav()
    End Function

    Private Shared Function Form(ByVal f As F48030File) As frm48030_rev0907
        ' Single throws unless exactly one editor sits in the container, so reaching it shows the
        ' panel opened exactly one form.
        Return f.Container.Controls.OfType(Of frm48030_rev0907)().Single()
    End Function

    Private Shared Function Box(ByVal frm As frm48030_rev0907, ByVal name As String) As Control
        ' Looks the control up by its field name on the editor.
        Return CType(F48030File.Field(frm, name), Control)
    End Function

    Private Shared Function Row(ByVal frm As frm48030_rev0907, ByVal part As String) As DataRowView
        ' The current row of the part's BindingSource. "tblF48030PartI" reads the field
        ' tblF48030PartIBindingSource, and values set on the row are what ComputeForm and SaveData
        ' see.
        Return CType(CType(F48030File.Field(frm, part & "BindingSource"), BindingSource).Current, DataRowView)
    End Function

    ''' <summary>Types into a bound box and leaves it, which writes the value to its row.</summary>
    Private Shared Sub Leave(ByVal c As Control, ByVal type As Action(Of Control))
        type(c)
        ' WriteValue on the first binding pushes the typed value to the row now, as leaving the
        ' box would; any other bindings are not written.
        c.DataBindings(0).WriteValue()
    End Sub

    <Fact>
    Public Sub RegistersCreatesOpensAndDeletesTheForm()
        ' Using disposes the fixture even when an assertion fails, so the file is deleted and the
        ' timer stopped.
        Using f As New F48030File
            Assert.Equal(GarmeVel.PluginInterface3.IELReturnTypeEnum.F48030, f.Plugin.ReturnType)
            Dim nv = Nav(f)
            ' Recorded by the timer while Nav loaded the panel, since no 480.6C was stored.
            Assert.Contains("There are no returns to transfer.", f.Messages)
            ' The click handler is run directly, with the panel as sender.
            F48030File.Run(nv, "AddQuarterButton_Click", nv, EventArgs.Empty)
            Assert.Equal(1L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF48030 WHERE EntityID = 1")))
            Assert.IsType(Of frm48030_rev0907)(f.Container.Controls(0))
            ' A second Add for the same entity is refused with a message; the count is not
            ' rechecked.
            F48030File.Run(nv, "AddQuarterButton_Click", nv, EventArgs.Empty)
            Assert.Contains("You can only create one form by tax year.", f.Messages)
            ' The panel and list are shown and the list's handle made before Q1 is selected, as in
            ' the live panel.
            nv.Visible = True
            Dim lv = CType(F48030File.Field(nv, "QuartersListView"), ListView)
            lv.Visible = True : lv.CreateControl()
            lv.Items.Cast(Of ListViewItem).First(Function(i) i.Name = "Q1").Selected = True
            F48030File.Run(nv, "DeleteQuarterButton_Click", nv, EventArgs.Empty)
            ' The messages become the failure text, so a refused delete shows the reason given.
            Assert.True(0L = Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF48030")), String.Join("/", f.Messages))
        End Using
    End Sub

    ''' <summary>Under IEL the panel transfers the 480.6C (type 5) sums and opens the form on them.</summary>
    <Fact>
    Public Sub OpensFilledFromTheStored4806C()
        Using f As New F48030File
            f.Add4806("5", 100D, 10D)
            f.Add4806("5", 50D, 5D)
            ' Only type 5 is summed: the type-3 form's 999 never appears.
            f.Add4806("3", 999D, 99D)
            Nav(f)
            Dim frm = Form(f)
            Assert.Equal({150D, 1650D}, {"F48030_C1_L01", "F48030_C1_Total"}.Select(Function(c) CDec(Row(frm, "tblF48030PartI")(c))))
            ' Under IEL column 5 (deposited) is left for the user.
            Assert.Equal("15|0", CStr(f.Scalar("SELECT F48030_C2_L11 || '|' || F48030_C5_L11 FROM tblF48030")))
        End Using
    End Sub

    ''' <summary>Edits compute (C4 = C2 - C3, excess/deficiency, totals, monthly difference, amount due), validate and save.</summary>
    <Fact>
    Public Sub EditsComputesValidatesAndSaves()
        Using f As New F48030File
            ' A blank row for entity 1, so the editor opens on an existing form.
            f.Sql("INSERT INTO tblF48030 (EntityID) VALUES (1);")
            Dim frm As New frm48030_rev0907(f.TaxReturn, 1)
            ' Built directly and placed in the host's panel, bypassing the side panel.
            f.Container.Controls.Add(frm)
            Dim p1 = Row(frm, "tblF48030PartI")
            Dim p2 = Row(frm, "tblF48030PartII")
            ' Worked case: C4 = 100 − 30 = 70, and 70 withheld after prior payment against 60
            ' deposited leaves a C7 deficiency of 10. In Part II, Diff01 = 100 − 60 = 40, and the
            ' amount due is 100 − 30 − 60 = 10.
            p1("F48030_C1_L01") = 1000D : p1("F48030_C2_L01") = 100D : p1("F48030_C3_L01") = 30D : p1("F48030_C5_L01") = 60D
            p2("TaxPaid01") = 1000D : p2("TaxWith01") = 100D : p2("TaxDep01") = 60D
            F48030File.Run(frm, "ComputeForm")
            Assert.Equal({70D, 0D, 10D, 1000D, 40D, 10D, 0D}, {p1("F48030_C4_L01"), p1("F48030_C6_L01"), p1("F48030_C7_L01"), p1("F48030_C1_Total"), p2("Diff01"), p2("AmountToPaid"), p2("CreditForward")}.Select(Function(x) CDec(x)))
            ' Now 100 − 50 − 60 = −10: the amount due drops to 0 and 10 is carried forward.
            p1("F48030_C3_L01") = 50D
            F48030File.Run(frm, "ComputeForm")
            Assert.Equal({0D, 10D}, {p2("AmountToPaid"), p2("CreditForward")}.Select(Function(x) CDec(x)))
            ' With the required boxes empty, SaveData returns False and the error provider marks
            ' the type of industry.
            Assert.False(CBool(F48030File.Run(frm, "SaveData")))
            Assert.NotEqual("", CType(F48030File.Field(frm, "CEGerror"), ErrorProvider).GetError(Box(frm, "F48030TypeOfIndustryTextBox")))
            ' Each "field=value" pair is split on "=", typed into its box and written to the row.
            For Each kv In {"F48030TypeOfIndustryTextBox=CONSULTING", "CompanyPhysicalAddress1TextBox=CALLE 1", "CompanyPostalCityTextBox=SAN JUAN", "CompanyPostalStateTextBox=PR", "CompanyPostalZipMaskedTextBox=00901", "CompanyIndustrialCodeTextBox=5400"}
                Leave(Box(frm, kv.Split("="c)(0)), Sub(c) c.Text = kv.Split("="c)(1))
            Next
            ' The group box carries the change-of-address binding. Checking RadioButtonExt2 is
            ' saved as 2.
            Leave(Box(frm, "GroupBoxExt1"), Sub(c) CType(F48030File.Field(frm, "RadioButtonExt2"), RadioButton).Checked = True)
            Dim cb = CType(Box(frm, "CompanyMuninIDComboBox"), ComboBox)
            ' Selected by value; the reopened editor shows 65 as its name.
            Leave(cb, Sub(c) cb.SelectedValue = 65)
            Assert.True(CBool(F48030File.Run(frm, "SaveData")))
            ' IFNULL turns a missing value into 'N', since in SQLite one NULL in || makes the
            ' whole string NULL. Each table holds one row, so the cross join yields one line, with
            ' C4 = 100 − 50 = 50.
            Assert.Equal("CONSULTING|2|50|10|65", CStr(f.Scalar("SELECT IFNULL(F48030TypeOfIndustry,'N') || '|' || IFNULL(ChangeOfAddress,'N') || '|' || IFNULL(F48030_C4_L01,'N') || '|' || IFNULL(CreditForward,'N') || '|' || IFNULL(CompanyMuninID,'N') FROM tblF48030, tblBasicInfo")))
            ' A second editor reads the file afresh, which shows the values reached the database
            ' and not only the first editor's rows.
            Dim again As New frm48030_rev0907(f.TaxReturn, 1)
            f.Container.Controls.Add(again)
            Assert.Equal("CONSULTING", Row(again, "tblF48030PartII")("F48030TypeOfIndustry"))
            Assert.Equal("San Juan", Box(again, "CompanyMuninIDComboBox").Text)
        End Using
    End Sub

    ''' <summary>Tax paid before on line 11 (column 3) lowers the amount due like the other lines.</summary>
    <Fact>
    Public Sub LineElevenPaidBeforeLowersTheAmountDue()
        Using f As New F48030File
            f.Sql("INSERT INTO tblF48030 (EntityID) VALUES (1);")
            Dim frm As New frm48030_rev0907(f.TaxReturn, 1)
            f.Container.Controls.Add(frm)
            Dim p1 = Row(frm, "tblF48030PartI")
            Dim p2 = Row(frm, "tblF48030PartII")
            p1("F48030_C2_L11") = 100D : p1("F48030_C3_L11") = 30D
            p2("TaxWith01") = 100D : p2("TaxDep01") = 50D
            F48030File.Run(frm, "ComputeForm")
            Assert.Equal({20D, 0D}, {p2("AmountToPaid"), p2("CreditForward")}.Select(Function(x) CDec(x)))
        End Using
    End Sub

    ''' <summary>After the host selects another entity, Add creates that entity's form.</summary>
    <Fact>
    Public Sub AddCreatesTheFormOfTheEntityLastSelected()
        Using f As New F48030File
            ' Entity 1 already has a form, so a new one for entity 1 would be refused.
            f.Sql("INSERT INTO tblF48030 (EntityID) VALUES (1);")
            Dim nv = Nav(f)
            ' The handler the host's OnEntitySelectedChanged is bound to.
            GetType(NavigationControl).GetMethod("LoadData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(Integer)}, Nothing).Invoke(nv, New Object() {2})
            ' After LoadData(2), Add must create entity 2's row rather than entity 1's.
            F48030File.Run(nv, "AddQuarterButton_Click", nv, EventArgs.Empty)
            Assert.Equal(1L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF48030 WHERE EntityID = 2")))
        End Using
    End Sub

    ''' <summary>An editor for an entity with no 480.30 row opens and closes.</summary>
    <Fact>
    Public Sub OpensAndClosesWithNoForm()
        Using f As New F48030File
            Using frm As New frm48030_rev0907(f.TaxReturn, 1)
                ' CloseForm returns True when there is no row to ask about.
                Assert.True(frm.CloseForm())
            End Using
        End Using
    End Sub

    ''' <summary>The transfer from transactions puts each payment line's and each month's sums in place of what was there.</summary>
    <Fact>
    Public Sub TransfersFromTransactions()
        Using f As New F48030File
            f.Sql("INSERT INTO tblF48030 (EntityID, F48030_C1_L05) VALUES (1, 77);" &
                  "INSERT INTO tblTypeOfPmtInfo (TypeOfPmtID, LineNumberC) VALUES (1, 2), (2, 4);" &
                  "INSERT INTO tblTransactions (TransID, EntityID, PayeeID, TransDate) VALUES (1, 1, 1, '2011-03-05'), (2, 1, 1, '2011-07-01');" &
                  "INSERT INTO tblTransDetail (TransID, TypeOfPmtID, AmountBilled, AmountWithheld) VALUES (1, 1, 200, 40), (2, 1, 100, 20), (2, 2, 10, 2);")
            ' The menu item shows under the withholding host only, which hands an InformativeTaxReturn.
            modUtilities.MyHostType = modUtilities.ReturnType.PARENT
            ' Finally puts the host type back to IEL even if the transfer throws, so later tests
            ' see the IEL host.
            Try
                ' Opened by the file's path with entity 1, as the withholding host would hand it.
                Assert.True(TransferFromTransactions(New InformativeTaxReturn(f.Path) With {.EntityID = 1}))
            Finally
                modUtilities.MyHostType = modUtilities.ReturnType.IEL
            End Try
            Assert.Equal("300|60|10|0|200|40|110", CStr(f.Scalar("SELECT F48030_C1_L02 || '|' || F48030_C5_L02 || '|' || F48030_C1_L04 || '|' || F48030_C1_L05 || '|' || TaxPaid03 || '|' || TaxDep03 || '|' || TaxPaid07 FROM tblF48030")))
        End Using
    End Sub

    ''' <summary>Validation reports a form whose parts disagree; the electronic file is F48030Y11.txt of fixed-width records.</summary>
    <Fact>
    Public Sub ValidatesAndWritesTheElectronicFile()
        Using f As New F48030File
            f.Sql("UPDATE tblBasicInfo SET CompanyPhysicalAddress1 = 'CALLE 1', CompanyMuninID = 65, CompanyIndustrialCode = '5400' WHERE EntityID = 1;" &
                  "INSERT INTO tblF48030 (EntityID, F48030TypeOfIndustry, ChangeOfAddress, F48030_C1_L01, F48030_C1_Total, TaxPaid01, TaxPaidTotal) VALUES (1, 'CONSULTING', 2, 100, 100, 100, 100);")
            Dim ef As New ElectronicFiling(f.TaxReturn)
            Assert.True(ef.ValidF48030)
            Dim disk = IO.Path.Combine(IO.Path.GetTempPath(), "F48030Y11.txt")
            ' Removed first, so the lines read come from this run. The folder dialog is answered
            ' with the temp folder.
            IO.File.Delete(disk)
            Assert.True(ef.CreateDisk)
            Dim record = IO.File.ReadAllLines(disk)(0)
            ' Blank, employer number zeros, 2 blanks, "9", "1", O(riginal)/A(mended), 2 blanks, tax year.
            Assert.Equal(" 000000000  91O  2011", record.Substring(0, 21))
            ' The IEL variant's output begins with the disk file's first record.
            Assert.StartsWith(record, ef.CreateDiskIEL)
            ' Writing the file marks the form as e-filed.
            Assert.NotEqual(0L, Convert.ToInt64(f.Scalar("SELECT EFiled FROM tblF48030")))
            ' Part II's total is now 5 against Part I's 100, so validation fails.
            f.Sql("UPDATE tblF48030 SET TaxPaidTotal = 5;")
            Assert.False(ef.ValidF48030)
        End Using
    End Sub

    ''' <summary>Under IEL the PDF carries the e-filed signature when every 480.6C is filed, else the watermark; the page reports preview.</summary>
    <Fact>
    Public Sub PrintsThePdfAndTheReports()
        Using f As New F48030File
            ' One filed 480.6C, so every stored 480.6C is filed.
            f.Add4806("5", 100D, 10D)
            f.Sql("UPDATE tblBasicInfo SET CompanyMuninID = 65 WHERE EntityID = 1;" &
                  "INSERT INTO tblF48030 (EntityID, F48030_C1_L01, F48030_C1_Total) VALUES (1, 100, 100);")
            Dim print As New Printpdf(f.TaxReturn)
            ' PrintDocument returns the template path and the field values instead of printing.
            Dim doc = CType(F48030File.Run(print, "PrintDocument", 1), VALRENO.Utilities.PDFClass.PrintDocumentInfo)
            ' Takes the value added last under a key.
            Dim par = Function(k As String) doc.parameters.LastOrDefault(Function(p) p.Key = k).Value
            Assert.EndsWith("F48030_rev2311.pdf", doc.template)
            ' The employer number is printed dashed and the municipality code as stored. The
            ' signature text appears because every 480.6C is filed.
            Assert.Equal({"66-0123456", "65", "Filed and signed electronically"}, {"CompanyIDNumber1", "MunicipalCode", "EFSigned"}.Select(par))
            ' An unfiled 480.6C added, so the same form now carries the watermark.
            f.Add4806("5", 1D, 1D, False)
            doc = CType(F48030File.Run(print, "PrintDocument", 1), VALRENO.Utilities.PDFClass.PrintDocumentInfo)
            Assert.Equal("NOT FILED ELECTRONICALLY", par("WatermarkIEL"))
            Dim nv = f.Nav()
            nv.PrintReport(1)
            nv.PrintReport(2)
            ' The previews open on the UI thread. Pumping messages for about 400 ms lets the 100
            ' ms timer record and close both.
            For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next
            Assert.Equal(2, f.Messages.Where(Function(m) m.StartsWith("Report ")).Count())
        End Using
    End Sub

    ''' <summary>The industrial-code picker lists the codes of the chosen group; the amended date comes from the calendar, and only while amended.</summary>
    <Fact>
    Public Sub PicksTheIndustrialCodeAndTheAmendedDate()
        Using f As New F48030File
            f.Sql("INSERT INTO tblF48030 (EntityID) VALUES (1);")
            Dim frm As New frm48030_rev0907(f.TaxReturn, 1)
            f.Container.Controls.Add(frm)
            ' The IEL host hides the amended date; the other hosts show (and bind) it.
            Box(frm, "AmendedDateTextBox").Visible = True
            Dim first As String = Nothing
            ' The Dialog hook answers both pickers: the industrial-code dialog gets group 54 and
            ' its cmd button, and any other modal (the calendar) gets a date and its accept
            ' button.
            f.Dialog = Sub(d)
                           If TypeOf d Is frmIndustrialCodes Then
                               CType(F48030File.Field(d, "cmbParent"), ComboBox).SelectedValue = 54
                               ' Keeps the text of the group list's first item.
                               first = CType(F48030File.Field(d, "cmbParent"), ComboBox).GetItemText(CType(F48030File.Field(d, "cmbParent"), ComboBox).Items(0))
                               CType(F48030File.Field(d, "cmd"), Button).PerformClick()
                           Else
                               d.Controls.OfType(Of MonthCalendar)().Single().SetDate(New Date(2012, 3, 15))
                               CType(d.AcceptButton, Button).PerformClick()
                           End If
                       End Sub
            ' The label click opens the picker modally; the timer's hook answers it.
            F48030File.Run(frm, "lblIndustrialCode_Click", frm, EventArgs.Empty)
            Assert.Equal("5400", Box(frm, "CompanyIndustrialCodeTextBox").Text)
            Assert.Equal("Administración pública", first)
            ' The picked code reaches the basic-information row as well as the box.
            Assert.Equal("5400", Row(frm, "TblBasicInfo")("CompanyIndustrialCode"))
            ' The calendar button stays hidden until Amended is checked.
            Assert.False(Box(frm, "btnAmendedDate").Visible)
            CType(Box(frm, "AmendedCheckBox"), CheckBox).Checked = True
            F48030File.Run(frm, "btnAmendedDate_Click", frm, EventArgs.Empty)
            Assert.Equal("03/15/2012", Box(frm, "AmendedDateTextBox").Text)
            Assert.Equal("03/15/2012", Row(frm, "tblF48030PartI")("AmendedDate").ToString())
        End Using
    End Sub

    ''' <summary>The blank forms open from the program's Templates folder.</summary>
    <Fact>
    Public Sub PrintsBlankForms()
        Using f As New F48030File
            ' Each template holds a paragraph with its own name, so the extracted text tells which
            ' template was filled.
            f.Template("F48030_rev2311.pdf", "CompanyName")
            f.Template("F48030_rev0907.pdf", "CompanyName")
            Dim nv = f.Nav()
            ' The menu's blank print uses the rev2311 template.
            F48030File.Run(nv, "PrintBlankToolStripMenuItem_Click", nv, EventArgs.Empty)
            Assert.Contains("F48030_rev2311.pdf", F48030File.LastPdfText())
            Dim lv = CType(F48030File.Field(nv, "QuartersListView"), ListView)
            nv.Visible = True : lv.Visible = True : lv.CreateControl()
            lv.Items(1).Selected = True : Threading.Thread.Sleep(1100)
            ' Double-clicking the second row prints the rev0907 blank instead.
            F48030File.Run(nv, "QuartersListView_DoubleClick", nv, EventArgs.Empty)
            Assert.Contains("F48030_rev0907.pdf", F48030File.LastPdfText())
        End Using
    End Sub

    ''' <summary>With the settings file asking for it, the PDF carries the preparer's file and the selected specialist's registration.</summary>
    <Fact>
    Public Sub PrintsThePreparerAndTheSpecialist()
        ' A folder of its own for the preparer file, removed in Finally.
        Dim dir = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "f48030set_" & Guid.NewGuid().ToString("N"))).FullName
        ' before keeps the settings file's previous bytes; Finally writes them back or deletes a
        ' file the test created.
        Dim setFile As String = Nothing, before As Byte() = Nothing
        Try
            Using f As New F48030File
                f.Sql("UPDATE tblBasicInfo SET CompanyMuninID = 65; INSERT INTO tblF48030 (EntityID) VALUES (1); INSERT INTO tblSelectedSpecialist (SpecialistFullName, SpecialistSocialSecurity) VALUES ('ANA RIVERA', '123456789');")
                Dim prep As New ETSettingsType.PreparerFile
                prep.Load(IO.Path.Combine(dir, "preparer.set"))
                prep.SettingsInfo.OrganizationName = "TAX CO"
                ' The specialist matches the selected specialist's name and number, so that
                ' specialist's registration is printed.
                prep.SettingsInfo.SpecialistsInfo.Add(New ETSettingsType.SpecialistInfo With {.SpecialistName = "ANA RIVERA", .SpecialistPTIN = "123456789", .SpecialistRegisterNumber = "R-77"})
                Assert.True(prep.Save())
                setFile = ETSettingsType.SettingsFileMethods.GetSettingsPath("2011", ETSettingsType.SettingsFileMethods.ProductType.Informative)
                ' The settings file sits at the user's own path for the informative product, so
                ' its contents are saved before being changed.
                If IO.File.Exists(setFile) Then before = IO.File.ReadAllBytes(setFile)
                Dim info As New ETSettingsType.InformativeSettingsFile
                info.Load("2011")
                ' Asks that the preparer's file be printed and points it at the test's file.
                info.SettingsInfo.PreparerInformation.PrintPrerarerInfo = True
                info.SettingsInfo.PreparerInformation.PreparerInfoLocation = IO.Path.Combine(dir, "preparer.set")
                Assert.True(info.Save())
                Dim doc = CType(F48030File.Run(New Printpdf(f.TaxReturn), "PrintDocument", 1), VALRENO.Utilities.PDFClass.PrintDocumentInfo)
                Assert.Equal({"ANA RIVERA", "TAX CO", "R-77"}, {"PrepName", "OrganizationName", "RegistrationNum"}.Select(Function(k) doc.parameters.LastOrDefault(Function(p) p.Key = k).Value))
            End Using
        Finally
            ' The settings file is the user's: put back what was there.
            If before IsNot Nothing Then IO.File.WriteAllBytes(setFile, before) Else If setFile IsNot Nothing Then IO.File.Delete(setFile)
            ' Removes the test folder and the preparer file inside it.
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ''' <summary>A preparer file that can't be read is reported, and the form still prints with the selected specialist.</summary>
    <Fact>
    Public Sub ReportsAnUnreadablePreparerFileAndStillPrints()
        Dim dir = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "f48030set_" & Guid.NewGuid().ToString("N"))).FullName
        Dim setFile As String = Nothing, before As Byte() = Nothing
        Try
            Using f As New F48030File
                f.Sql("UPDATE tblBasicInfo SET CompanyMuninID = 65; INSERT INTO tblF48030 (EntityID) VALUES (1); INSERT INTO tblSelectedSpecialist (SpecialistFullName, SpecialistSocialSecurity) VALUES ('ANA RIVERA', '123456789');")
                ' Not XML, so the preparer file cannot be read.
                IO.File.WriteAllText(IO.Path.Combine(dir, "preparer.set"), "not xml")
                setFile = ETSettingsType.SettingsFileMethods.GetSettingsPath("2011", ETSettingsType.SettingsFileMethods.ProductType.Informative)
                If IO.File.Exists(setFile) Then before = IO.File.ReadAllBytes(setFile)
                Dim info As New ETSettingsType.InformativeSettingsFile
                info.Load("2011")
                info.SettingsInfo.PreparerInformation.PrintPrerarerInfo = True
                info.SettingsInfo.PreparerInformation.PreparerInfoLocation = IO.Path.Combine(dir, "preparer.set")
                Assert.True(info.Save())
                Dim doc = CType(F48030File.Run(New Printpdf(f.TaxReturn), "PrintDocument", 1), VALRENO.Utilities.PDFClass.PrintDocumentInfo)
                ' The print still returns a document despite the failed read.
                Assert.NotNull(doc)
                Assert.Equal("ANA RIVERA", doc.parameters.LastOrDefault(Function(p) p.Key = "PrepName").Value)
                ' The failure reached a message box, whose text mentions XML.
                Assert.Contains(f.Messages, Function(m) m.Contains("XML"))
            End Using
        Finally
            ' Puts back the user's settings file as in the previous test.
            If before IsNot Nothing Then IO.File.WriteAllBytes(setFile, before) Else If setFile IsNot Nothing Then IO.File.Delete(setFile)
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ''' <summary>An edit still in its box when the host closes the window asks to be saved and is saved.</summary>
    <Fact>
    Public Sub SavesAnEditWhenTheHostCloses()
        Using f As New F48030File
            f.Sql("UPDATE tblBasicInfo SET CompanyPhysicalAddress1 = 'CALLE 1', CompanyMuninID = 65, CompanyIndustrialCode = '5400' WHERE EntityID = 1;" &
                  "INSERT INTO tblF48030 (EntityID, F48030TypeOfIndustry, ChangeOfAddress, F48030_C1_L01, F48030_C1_Total, TaxPaid01, TaxPaidTotal) VALUES (1, 'CONSULTING', 2, 100, 100, 100, 100);")
            Dim frm As New frm48030_rev0907(f.TaxReturn, 1)
            f.Container.Controls.Add(frm)
            ' Validated while its window opens, before it has focus, the panel asks nothing.
            Row(frm, "tblF48030PartI")("F48030_C3_L02") = 1D
            Assert.True(CBool(F48030File.Run(frm, "CloseForm")))
            ' No message box appeared during the close.
            Assert.Empty(f.Messages)
            Dim tb = Box(frm, "F48030_C3_L01NumericTextBox")
            ' Activating the window and pumping messages lets the box take focus, as a user's edit
            ' would.
            f.Window.Activate()
            For i = 1 To 10 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next
            ' Typed but not left, so the value is only in the box and not yet in the row.
            tb.Focus() : tb.Text = "7"
            ' Closing the host window raises the save question; the timer answers Yes, and 7
            ' reaches the file.
            f.Window.Close()
            Assert.Contains("Do you wish to save changes made?", f.Messages)
            Assert.Equal(7D, CDec(f.Scalar("SELECT F48030_C3_L01 FROM tblF48030")))
        End Using
    End Sub

    ''' <summary>An edit to Part II alone, or to the basic information alone, also asks to be saved on closing.</summary>
    <Fact>
    Public Sub AsksToSavePartTwoAndBasicInfoEdits()
        Using f As New F48030File
            f.Sql("UPDATE tblBasicInfo SET CompanyPhysicalAddress1 = 'CALLE 1', CompanyMuninID = 65, CompanyIndustrialCode = '5400' WHERE EntityID = 1;" &
                  "INSERT INTO tblF48030 (EntityID, F48030TypeOfIndustry, ChangeOfAddress) VALUES (1, 'CONSULTING', 2);")
            Dim frm As New frm48030_rev0907(f.TaxReturn, 1)
            f.Container.Controls.Add(frm)
            ' The window is activated first so the boxes below can take focus.
            f.Window.Activate()
            For i = 1 To 10 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next
            For Each kv In {"F48030TypeOfIndustryTextBox=RETAIL SALES", "CompanyPhysicalAddress1TextBox=CALLE 2"}
                ' Cleared each round, so the assertion sees only this close's question.
                f.Messages.Clear()
                Dim tb = Box(frm, kv.Split("="c)(0))
                tb.Focus() : tb.Text = kv.Split("="c)(1)
                ' Each edit is closed separately: first one in Part II, then one in the basic
                ' information.
                Assert.True(frm.CloseForm())
                Assert.Contains("Do you wish to save changes made?", f.Messages)
            Next
            ' Each table has one row, so the cross join shows both saved edits.
            Assert.Equal("RETAIL SALES|CALLE 2", CStr(f.Scalar("SELECT F48030TypeOfIndustry || '|' || CompanyPhysicalAddress1 FROM tblF48030, tblBasicInfo")))
        End Using
    End Sub

End Class
