Imports GarmeVel
Imports Xunit

''' <summary>
''' The 480.6B.1 jobs as the main menu's button runs them: the side panel on the company file, the
''' form (compute, validate, save), the transfers, the e-file text and the print.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Only items in the "FormsGroup" group are returned; their texts are the created forms, or the
    ''' placeholder when there are none.
    ''' </summary>
    Private Shared Function Items(ByVal nav As NavigationControl) As String()
        Return CType(F4806B1File.Field(nav, "QuartersListView"), ListView).Items.Cast(Of ListViewItem).Where(Function(i) i.Group.Name = "FormsGroup").Select(Function(i) i.Text).ToArray()
    End Function

    ''' <summary>
    ''' The live DataRow behind the form's binding source, so values that ComputeForm changes later
    ''' are seen through the same reference.
    ''' </summary>
    Private Shared Function Row(ByVal frm As frm4806B1_rev0907) As DataRow
        Return CType(CType(F4806B1File.Field(frm, "TblF4806B1BindingSource"), BindingSource).Current, DataRowView).Row
    End Function

    ''' <summary>
    ''' Added to the fixture's Container, which sits in the shown window as the host's panel does.
    ''' </summary>
    Private Shared Function NewForm(ByVal f As F4806B1File) As frm4806B1_rev0907
        Dim frm As New frm4806B1_rev0907(f.TaxReturn, 1)
        f.Container.Controls.Add(frm)
        Return frm
    End Function

    <Fact>
    Public Sub RegistersCreatesOpensAndDeletesTheForm()
        Using f As New F4806B1File
            Assert.Equal(GarmeVel.PluginInterface3.IELReturnTypeEnum.F4806B1, f.Plugin.ReturnType)
            Dim nav = f.Nav()
            Assert.Equal({"No Forms Created"}, Items(nav))
            ' The handler is called by reflection with the panel as sender; afterward the
            ' placeholder is replaced by one form, and that form is put into Container.
            F4806B1File.Run(nav, "AddQuarterButton_Click", nav, EventArgs.Empty)
            Assert.Equal({"Year 2011"}, Items(nav))
            Assert.IsType(Of frm4806B1_rev0907)(f.Container.Controls(0))
            nav.Visible = True
            ' The panel is made visible and the form's item selected, so the delete handler has a
            ' selected item to act on.
            CType(F4806B1File.Field(nav, "QuartersListView"), ListView).Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Year 2011").Selected = True
            F4806B1File.Run(nav, "DeleteQuarterButton_Click", nav, EventArgs.Empty)
            Assert.Equal({"No Forms Created"}, Items(nav))
            ' The row is gone from the file too, not only from the list.
            Assert.Equal(0L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF4806B1")))
        End Using
    End Sub

    ''' <summary>A new form zeroes line 10 of its own entity's row only.</summary>
    <Fact>
    Public Sub CreatingAnotherEntitysFormKeepsLine10OfTheFirst()
        Using f As New F4806B1File
            f.Sql("INSERT INTO tblF4806B1 (EntityID, F4806B1_C1_L10) VALUES (1, 5);")
            F4806B1File.Run(f.Nav(), "CreateForm", 2)
            Assert.Equal(5D, CDec(f.Scalar("SELECT F4806B1_C1_L10 FROM tblF4806B1 WHERE EntityID = 1")))
            Assert.Equal(0D, CDec(f.Scalar("SELECT F4806B1_C1_L10 FROM tblF4806B1 WHERE EntityID = 2")))
        End Using
    End Sub

    ''' <summary>C4 = C2 - C3, C6/C7 the excess either way, Diff = withheld - deposited; the part totals must agree before a save.</summary>
    <Fact>
    Public Sub ComputesValidatesSavesAndReopens()
        Using f As New F4806B1File
            ' C4 = C2 - C3 = 1000 - 300 = 700; C5 900 exceeds C4 by 200, so C6 = 200 and C7 = 0;
            ' Diff = withheld 1000 - deposited 400 = 600.
            f.Sql("INSERT INTO tblF4806B1 (EntityID, F4806B1_C1_L01, F4806B1_C2_L01, F4806B1_C3_L01, F4806B1_C5_L01, TaxPaid01, TaxWith01, TaxDep01, ChangeOfAddress, F4806B1TypeOfIndustry) " &
                  "VALUES (1, 5000, 1000, 300, 900, 5000, 1000, 400, 2, 'SERVICES');")
            Dim frm = NewForm(f)
            Dim r = Row(frm)
            Assert.Equal({700D, 200D, 0D, 600D, 300D, 0D}, {r("F4806B1_C4_L01"), r("F4806B1_C6_L01"), r("F4806B1_C7_L01"), r("Diff01"), r("AmountToPaid"), r("CreditForward")}.Select(Function(x) CDec(x)).ToArray())
            ' With the deposit at 400, the save is refused.
            Assert.False(CBool(F4806B1File.Run(frm, "SaveData")))
            Dim dep = CType(F4806B1File.Field(frm, "TaxDep01NumericTextBox"), TextBox)
            dep.Text = "900"
            ' WriteValue pushes the text into the bound row without waiting for a focus change.
            dep.DataBindings("Text").WriteValue()
            F4806B1File.Run(frm, "ComputeForm")
            ' With a deposit of 900, nothing is left to pay, and CreditForward takes the 200
            ' excess from C6.
            Assert.Equal({0D, 200D}, {CDec(r("AmountToPaid")), CDec(r("CreditForward"))})
            Assert.True(CBool(F4806B1File.Run(frm, "SaveData")))
            ' A fresh form reloads from the file, so these values prove the save was committed.
            Dim again = Row(NewForm(f))
            Assert.Equal({700D, 200D, 200D, 900D}, {again("F4806B1_C4_L01"), again("F4806B1_C6_L01"), again("CreditForward"), again("TaxDepTotal")}.Select(Function(x) CDec(x)).ToArray())
        End Using
    End Sub

    ''' <summary>The industrial-code picker opens sorted and its code reaches the company row.</summary>
    <Fact>
    Public Sub PicksTheIndustrialCode()
        Using f As New F4806B1File
            f.Sql("INSERT INTO tblF4806B1 (EntityID) VALUES (1);")
            Dim frm = NewForm(f)
            ' The click opens the picker, which the fixture's timer answers with the first parent
            ' code.
            F4806B1File.Run(frm, "lblIndustrialCode_Click", frm, EventArgs.Empty)
            Dim code = CType(F4806B1File.Field(frm, "CompanyIndustrialCodeTextBox"), Control).Text
            Assert.NotEqual("", code)
            ' The chosen code must also reach the company's binding row, not just the text box.
            Assert.Equal(code, CType(CType(F4806B1File.Field(frm, "TblBasicInfoBindingSource"), BindingSource).Current, DataRowView)("CompanyIndustrialCode"))
        End Using
    End Sub

    ''' <summary>Under IEL the edit is saved when the host closes the window (Validating; ComputeForm has ended the row's edit).</summary>
    <Fact>
    Public Sub KeepsAnEditWhenTheHostClosesTheForm()
        Using f As New F4806B1File
            ' Starting from C2 1000 and C5 1000, entering C3 = 10 should give C4 = 1000 - 10 = 990
            ' and C6 = 1000 - 990 = 10.
            f.Sql("INSERT INTO tblF4806B1 (EntityID, F4806B1_C1_L01, F4806B1_C2_L01, F4806B1_C5_L01, TaxPaid01, TaxWith01, TaxDep01, ChangeOfAddress, F4806B1TypeOfIndustry) VALUES (1, 5000, 1000, 1000, 5000, 1000, 1000, 2, 'SERVICES');")
            Dim frm = NewForm(f)
            Dim c3 = CType(F4806B1File.Field(frm, "F4806B1_C3_L01NumericTextBox"), Control)
            ' Each DoEvents lets focus, binding and validation events run before the next step.
            Application.DoEvents()
            c3.Focus() : c3.Text = "10" : Application.DoEvents()
            ' Moving focus to C5 makes C3's edit go through validation.
            CType(F4806B1File.Field(frm, "F4806B1_C5_L01NumericTextBox"), Control).Focus() : Application.DoEvents()
            ' The window is closed as the host would close it, then messages are pumped so the
            ' closing events finish before the read.
            f.Window.Close() : Application.DoEvents()
            Assert.Equal("10|990|10", CStr(f.Scalar("SELECT CAST(F4806B1_C3_L01 AS INTEGER) || '|' || CAST(F4806B1_C4_L01 AS INTEGER) || '|' || CAST(F4806B1_C6_L01 AS INTEGER) FROM tblF4806B1")))
        End Using
    End Sub

    <Fact>
    Public Sub ValidationNamesEachMissingField()
        Using f As New F4806B1File
            ' The state is one letter, the zip is replaced and the industrial code is blank, while
            ' the change-of-address choice and the type of industry stay empty in the new row; the
            ' city keeps its seeded value.
            f.Sql("INSERT INTO tblF4806B1 (EntityID) VALUES (1); UPDATE tblBasicInfo SET CompanyPostalState = 'P', CompanyPostalZip = '12345', CompanyIndustrialCode = '';")
            Dim frm = NewForm(f)
            Assert.False(CBool(F4806B1File.Run(frm, "ValidData")))
            Dim err = CType(F4806B1File.Field(frm, "CEGerror"), ErrorProvider)
            Dim msg = Function(n As String) err.GetError(CType(F4806B1File.Field(frm, n), Control))
            Assert.Equal("You must include the Type of Business.", msg("F4806B1TypeOfIndustryTextBox"))
            Assert.Equal("Please include the 2 characters for the state.", msg("CompanyPostalStateTextBox"))
            Assert.Equal("Please include a valid zip code.", msg("CompanyPostalZipMaskedTextBox"))
            Assert.Equal("Please select if there was a change of address.", msg("GroupBoxExt1"))
            Assert.Equal("Please include the industrial code.", msg("CompanyIndustrialCodeTextBox"))
            ' GetError returns an empty string for a control without an error, so the filled city
            ' carries none.
            Assert.Equal("", msg("CompanyPostalCityTextBox"))
        End Using
    End Sub

    ''' <summary>Under IEL the side panel fills the form from the 480.6B (type "3") stored: paid into column 1, withheld into column 2, lines 1-10.</summary>
    <Fact>
    Public Sub TransfersFromThe4806BStoredOnOpening()
        Using f As New F4806B1File
            ' Two type "3" forms give paid 10 + 5 = 15 and withheld 1 + 2 = 3; the type "2" form
            ' must stay out.
            f.Add4806("3", 10D, 1D)
            f.Add4806("3", 5D, 2D)
            f.Add4806("2", 100D, 100D)
            ' The second read must not add a second form, which Assert.Single checks.
            f.Nav() : f.Nav() ' the host reads RelatedControl twice
            Assert.IsType(Of frm4806B1_rev0907)(Assert.Single(f.Container.Controls.Cast(Of Control)))
            Assert.Equal("15|3|15|3|0|3", CStr(f.Scalar("SELECT F4806B1_C1_L01 || '|' || F4806B1_C2_L01 || '|' || F4806B1_C1_L10 || '|' || F4806B1_C2_L10 || '|' || F4806B1_C5_L01 || '|' || F4806B1_C7_L01 FROM tblF4806B1")))
        End Using
    End Sub

    ''' <summary>Transactions go by their payment type's 480.6B.1 line and by month; other payment types stay out.</summary>
    <Fact>
    Public Sub TransfersFromTransactions()
        Using f As New F4806B1File
            f.Sql("INSERT INTO tblTypeOfPmtInfo (TypeOfPmtID, LineNumberB) VALUES (1, 2), (2, NULL);" &
                  "INSERT INTO tblTransactions (TransID, EntityID, TransDate) VALUES (1, 1, '2011-03-05 00:00:00'), (2, 1, '2011-04-05 00:00:00');" &
                  "INSERT INTO tblTransDetail (TransID, TypeOfPmtID, AmountBilled, AmountWithheld) VALUES (1, 1, 100, 7), (2, 1, 50, 3), (2, 2, 999, 99);")
            Assert.True(modTransferToReturn.TransferFromTransactions(f.TaxReturn))
            Assert.Equal("150|10|10|100|7|50|10", CStr(f.Scalar("SELECT F4806B1_C1_L02 || '|' || F4806B1_C2_L02 || '|' || F4806B1_C5_L02 || '|' || TaxPaid03 || '|' || TaxWith03 || '|' || TaxPaid04 || '|' || TaxDepTotal FROM tblF4806B1")))
        End Using
    End Sub

    ''' <summary>The host's e-file text: one 2500-character record per 480.6B.1 (no amended date under IEL); validation passes first.</summary>
    <Fact>
    Public Sub ValidatesAndWritesTheElectronicFileRecord()
        Using f As New F4806B1File
            f.Sql("INSERT INTO tblF4806B1 (EntityID, F4806B1_C1_L01, F4806B1_C2_L01, TaxPaid01, TaxPaidTotal, TaxWith01, TaxWithTotal, ChangeOfAddress) VALUES (1, 1234.5, 10, 1234.5, 1234.5, 10, 10, 1);" &
                  "UPDATE tblF4806B1 SET F4806B1Title = 'PRES', F4806B1Date = '01/31/2012', F4806B1TypeOfIndustry = 'SERVICES';" &
                  "UPDATE tblBasicInfo SET CompanyPhone = '7875551234', ContactPerson = 'JUAN', ContactPhone = '7875551234', CompanyPhysicalAddress2 = '', CompanyPIN = '1234', CompanyBankAcct = '', CreatedBy = 1, CreatedDateTime = '2012-01-01 00:00:00';")
            Assert.True(New ElectronicFiling(f.TaxReturn).ValidF4806B1())
            Dim text = f.Plugin.GetElectronicFileData(f.TaxReturn)
            ' Splits on CRLF or LF and drops empty pieces, so a trailing line break does not count
            ' as a record.
            Dim records = text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Single(records)
            Assert.Equal(2500, records(0).Length)
            Assert.Contains("660123456", records(0))
            ' 1234.5 appears as "000000123450": two implied decimals, zero-padded to twelve
            ' digits.
            Assert.Contains("000000123450", records(0))
        End Using
    End Sub

    ''' <summary>E-file to disk: F4806B1Y11.txt in the folder chosen, one 2500-character record; the form is then marked filed.</summary>
    <Fact>
    Public Sub WritesTheElectronicFileToDisk()
        Using f As New F4806B1File
            f.Sql("INSERT INTO tblF4806B1 (EntityID, F4806B1_C1_L01, TaxPaid01, TaxPaidTotal, ChangeOfAddress, F4806B1TypeOfIndustry) VALUES (1, 500, 500, 500, 1, 'SERVICES');")
            ' Expected in the data file's folder, because the fixture answers the folder dialog
            ' with it; the file is deleted first so a stale copy cannot pass the test.
            Dim file = IO.Path.Combine(IO.Path.GetDirectoryName(f.Path), "F4806B1Y11.txt")
            IO.File.Delete(file)
            Assert.True(New ElectronicFiling(f.TaxReturn).CreateDisk())
            Assert.Equal(2500, IO.File.ReadAllLines(file).Single().Length)
            ' After the disk is written, the form's EFiled flag is set.
            Assert.True(CBool(f.Scalar("SELECT EFiled FROM tblF4806B1")))
            IO.File.Delete(file)
        End Using
    End Sub

    ''' <summary>E-file validation fails on a form whose part totals disagree and lists it, flagged, in the error report.</summary>
    <Fact>
    Public Sub ValidationForEFileReportsTheFormsInError()
        Using f As New F4806B1File
            ' C1 500 against paid 400 makes the part totals disagree.
            f.Sql("INSERT INTO tblF4806B1 (EntityID, F4806B1_C1_L01, TaxPaid01, TaxPaidTotal, ChangeOfAddress, F4806B1TypeOfIndustry) VALUES (1, 500, 400, 400, 1, 'SERVICES');")
            Assert.False(New ElectronicFiling(f.TaxReturn).ValidF4806B1())
            ' The fixture captured the preview's table: one row, with its TaxPaidTotalFlag set.
            Assert.True(CBool(Assert.Single(f.Report.Rows.Cast(Of DataRow))("TaxPaidTotalFlag")))
        End Using
    End Sub

    <Fact>
    Public Sub PrintsTheFormFromItsTemplate()
        Using f As New F4806B1File
            f.Sql("INSERT INTO tblF4806B1 (EntityID, F4806B1_C1_L01) VALUES (1, 777);")
            ' The template goes to the program's Templates folder, with the named fields the
            ' printer fills.
            f.Template("F4806B1_rev2311.pdf", "CompanyName", "F4806B1_C1_L01", "MunicipalCode")
            Call New Printpdf(f.TaxReturn).PrintOrSave(PDFAction.Preview, 1)
            Dim text = F4806B1File.LastPdfText()
            Assert.Contains("ACME INC", text)
            Assert.Contains("777", text)
            ' "65" is the seeded municipal ID.
            Assert.Contains("65", text)
        End Using
    End Sub

    ''' <summary>As the IEL host shows it (header hidden), the form keeps Save, Print and Cancel; it shows the company's municipality; Print saves and fills the form from the 480.6B stored.</summary>
    <Fact>
    Public Sub ShowsItsButtonsUnderIELAndPrints()
        Using f As New F4806B1File
            ' Two type "3" forms give 10000 + 5000 = 15000 paid and 700 + 350 = 1050 withheld,
            ' matching C5 and the deposit.
            f.Sql("INSERT INTO tblF4806X (EntityID, PayeeID, F4806XType, F4806Paid01, F4806With01) VALUES (1, 1, '3', 10000, 700), (1, 1, '3', 5000, 350);" &
                  "INSERT INTO tblF4806B1 (EntityID, F4806B1_C5_L01, TaxPaid01, TaxWith01, TaxDep01, ChangeOfAddress, F4806B1TypeOfIndustry) VALUES (1, 1050, 15000, 1050, 1050, 2, 'SERVICES');")
            f.Template("F4806B1_rev2311.pdf", "F4806B1_C1_L01", "F4806B1_C2_L01", "MunicipalCode")
            f.Nav()
            Dim frm = CType(f.Container.Controls(0), frm4806B1_rev0907)
            Application.DoEvents()
            ' The municipal ID 65 is shown by name.
            Assert.Equal("San Juan", CType(F4806B1File.Field(frm, "CompanyMuninIDComboBox"), ComboBox).Text)
            ' The button name is passed as the failure message, so a failure shows which button is
            ' hidden.
            Assert.All({"btnSave", "btnPrint", "btnCancel"}, Sub(n) Assert.True(CType(F4806B1File.Field(frm, n), Button).Visible, n))
            CType(F4806B1File.Field(frm, "btnPrint"), Button).PerformClick()
            ' No message box appeared during the save and print.
            Assert.Empty(f.Messages)
            Dim text = F4806B1File.LastPdfText()
            ' Commas are removed so a thousands separator in the printed amount cannot hide the
            ' match.
            Assert.Contains("15000", text.Replace(",", ""))
            Assert.Contains("1050", text.Replace(",", ""))
            Assert.Contains("65", text)
        End Using
    End Sub

End Class
