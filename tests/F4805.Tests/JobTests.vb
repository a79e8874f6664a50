Imports System.Reflection
Imports GarmeVel
Imports Xunit

''' <summary>
''' The 480.5 jobs as the main menu's button runs them: the plugin's side panel on the company file,
''' the summary editor, the transfer from the stored 480.6/480.7 forms, the print.
''' </summary>
Public Class JobTests

    Private Shared Function Items(ByVal nav As NavigationControl) As String()
        ' Returns the texts of the items in the "FormsGroup" group only, in list order.
        Return CType(F4805File.Field(nav, "QuartersListView"), ListView).Items.Cast(Of ListViewItem).Where(Function(i) i.Group.Name = "FormsGroup").Select(Function(i) i.Text).ToArray()
    End Function

    Private Shared Sub SelectItem(ByVal nav As NavigationControl, ByVal text As String)
        Dim lv = CType(F4805File.Field(nav, "QuartersListView"), ListView)
        lv.SelectedItems.Clear()
        ' Clears the selection first so only this item is selected. First throws if no item has
        ' that text.
        lv.Items.Cast(Of ListViewItem).First(Function(i) i.Text = text).Selected = True
    End Sub

    Private Shared Function Par(ByVal doc As VALRENO.Utilities.PDFClass.PrintDocumentInfo, ByVal name As String) As String
        ' LastOrDefault lets a later parameter with the same key win. A missing key yields the
        ' default pair's Value, which the watermark check expects to be Nothing.
        Return doc.parameters.LastOrDefault(Function(p) p.Key = name).Value
    End Function

    <Fact>
    Public Sub RegistersListsAddsAndDeletesSummaries()
        Using f As New F4805File
            Assert.Equal(GarmeVel.PluginInterface3.IELReturnTypeEnum.F4805, f.Plugin.ReturnType)
            Dim nav = f.Nav()
            Assert.Equal({"No Forms Created"}, Items(nav))
            ' These two menu items add a 480.6B and a 480.7D summary.
            CType(F4805File.Field(nav, "BToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            CType(F4805File.Field(nav, "DToolStripMenuItem1"), ToolStripMenuItem).PerformClick()
            Assert.Equal({"F480.6B", "F480.7D"}, Items(nav))
            ' Once its summary exists, the 6B add item is hidden.
            Assert.False(CType(F4805File.Field(nav, "BToolStripMenuItem"), ToolStripMenuItem).Visible)
            Assert.IsType(Of frm4805_rev0907)(f.Container.Controls(0))
            SelectItem(nav, "F480.6B")
            F4805File.Run(nav, "DeleteQuarterButton_Click", nav, EventArgs.Empty)
            Assert.Equal({"F480.7D"}, Items(nav))
            ' The only row left is the 480.7D summary, stored with TypeOf480 9.
            Assert.Equal(9L, Convert.ToInt64(f.Scalar("SELECT TypeOf480 FROM tblF4805")))
        End Using
    End Sub

    <Fact>
    Public Sub DeletingTheLastSummaryOffersItsTypeAgain()
        Using f As New F4805File
            Dim nav = f.Nav()
            Dim addB = CType(F4805File.Field(nav, "BToolStripMenuItem"), ToolStripMenuItem)
            addB.PerformClick()
            ' Available reflects the item's own setting, whether or not its menu is open.
            Assert.False(addB.Available)
            SelectItem(nav, "F480.6B")
            F4805File.Run(nav, "DeleteQuarterButton_Click", nav, EventArgs.Empty)
            Assert.Equal({"No Forms Created"}, Items(nav))
            Assert.True(addB.Available)
        End Using
    End Sub

    ''' <summary>Under IEL the editor shows the stored amounts; the amended flag needs a valid amended date, and none without it.</summary>
    <Fact>
    Public Sub EditsValidatesAndSavesASummary()
        Using f As New F4805File
            ' A 6B summary, TypeOf480 2, with a stored paid total of 1500.5.
            f.Sql("INSERT INTO tblF4805 (EntityID, TypeOf480, F4805TotalAmountPaid) VALUES (1, 2, 1500.5);")
            Dim frm As New frm4805_rev0907(f.TaxReturn, 1)
            f.Container.Controls.Add(frm)
            ' Gets a control of the form by field name through F4805File.Field.
            Dim box = Function(n As String) CType(F4805File.Field(frm, n), Control)
            ' Edits to this row go straight into the data that SaveData writes.
            Dim row = CType(CType(F4805File.Field(frm, "TblF4805BindingSource"), BindingSource).Current, DataRowView)
            Assert.EndsWith("F480.6B", box("HeaderTextLabel").Text)
            Assert.True(CType(box("F4805TotalAmountPaidNumericTextBox"), TextBox).ReadOnly)
            ' A date without the amended flag must be refused.
            box("AmendedDateTextBox").Text = "03/15/2012"
            Assert.False(CBool(F4805File.Run(frm, "SaveData")))
            CType(box("F4805AmendedCheckBox"), CheckBox).Checked = True
            box("AmendedDateTextBox").Text = "not a date"
            ' The amended flag with an unparseable date is also refused.
            Assert.False(CBool(F4805File.Run(frm, "SaveData")))
            box("AmendedDateTextBox").Text = "03/15/2012"
            row("F4805Title") = "PRESIDENT" : row("F4805Amended") = True : row("AmendedDate") = "03/15/2012"
            Assert.True(CBool(F4805File.Run(frm, "SaveData")))
            ' The values are joined in SQL. The flag reads back as -1 for true, and the paid total
            ' keeps its 1500.5.
            Assert.Equal("PRESIDENT|03/15/2012|-1|1500.5", CStr(f.Scalar("SELECT F4805Title || '|' || AmendedDate || '|' || F4805Amended || '|' || F4805TotalAmountPaid FROM tblF4805")))
        End Using
    End Sub

    ''' <summary>Each type's sums land in its own summary (480.6A: paid 01-09, no withholding; 6B: 01-10; 6C: 01-11;
    ''' 6D: withheld 01-07, paid 01-10; 7C: withheld Paid4-11, paid Paid13; 7D: paid Line01Tot-10Tot).</summary>
    <Fact>
    Public Sub TransfersEachTypesSumsIntoItsSummary()
        Using f As New F4805File
            ' Two forms of each type code, each with 10 paid and 1 withheld in all eleven pairs.
            ' As the other tests show, code "2" is 6A, "3" is 6B, "5" is 6C and "X" is 6D.
            For Each t In {"2", "3", "5", "X"}
                f.Add4806(t, 10D, 1D)
                f.Add4806(t, 10D, 1D)
            Next
            f.Sql("INSERT INTO tblF4807C (EntityID, PayeeID, Paid4, Paid5, Paid6, Paid7, Paid8, Paid9, Paid10, Paid11, Paid12, Paid13) VALUES (1, 1, 1, 2, 3, 4, 5, 6, 7, 8, 100, 50);" &
                  "INSERT INTO tblF4807D (EntityID, PayeeID, Line01Tot, Line02Tot, Line03Tot, Line04Tot, Line05Tot, Line06Tot, Line07Tot, Line08Tot, Line09Tot, Line10Tot) VALUES (1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1);" &
                  "INSERT INTO tblF4805 (EntityID, TypeOf480) VALUES (1, 1), (1, 2), (1, 3), (1, 4), (1, 8);")
            Dim nav = f.Nav()
            For Each item In {"F480.6A", "F480.6B", "F480.6C"}
                SelectItem(nav, item)
                ' The import button runs the transfer for the selected type.
                F4805File.Run(nav, "ImportQuarterButton_Click", nav, EventArgs.Empty)
            Next
            SelectItem(nav, "F480.6D")
            ' Double-clicking opens the editor. The 6D and 7C totals checked below show it also
            ' fills those summaries.
            F4805File.Run(nav, "QuartersListView_DoubleClick", nav, EventArgs.Empty)
            Assert.IsType(Of frm4805_rev0907)(f.Container.Controls(0))
            SelectItem(nav, "F480.7C")
            F4805File.Run(nav, "QuartersListView_DoubleClick", nav, EventArgs.Empty)
            ' 480.7D has no summary yet: the transfer creates it.
            Assert.True(CBool(GetType(NavigationControl).Assembly.GetType("GarmeVel.modTransfertoReturns").GetMethod("FillReturnByTypeOf4806").Invoke(Nothing, {1, "", "", 9, f.Connection})))
            ' Reads back documents, withheld and paid, joined by "|".
            Dim got = Function(t As Integer) CStr(f.Scalar("SELECT F4805NumberOfDocuments || '|' || F4805AmountWithheld || '|' || F4805TotalAmountPaid FROM tblF4805 WHERE TypeOf480 = " & t))
            ' 6A: two forms × nine paid columns × 10 gives 180, with no withholding.
            Assert.Equal("2|0|180", got(1))
            Assert.Equal("2|20|200", got(2))
            Assert.Equal("2|22|220", got(3))
            ' 6D: 2 × 10 columns × 10 gives 200 paid, and 2 × 7 columns × 1 gives 14 withheld.
            Assert.Equal("2|14|200", got(4))
            ' 7C: Paid4 through Paid11 are 1+2+…+8 = 36 withheld, and Paid13 gives 50 paid, from
            ' one document.
            Assert.Equal("1|36|50", got(8))
            ' 7D: ten LineNNTot columns of 1 each give 10.
            Assert.Equal("1|0|10", got(9))
        End Using
    End Sub

    ''' <summary>480.6B and 6C with no forms of the type and no summary yet: nothing to transfer, so nothing is stored and the transfer does not fail.</summary>
    <Fact>
    Public Sub TransfersNothingForATypeWithNoFormsAndNoSummary()
        Using f As New F4805File
            Dim transfer = GetType(NavigationControl).Assembly.GetType("GarmeVel.modTransfertoReturns").GetMethod("FillReturnByTypeOf4806")
            ' With no rows of either type, the transfer returns True and creates no summary.
            Assert.True(CBool(transfer.Invoke(Nothing, {1, "", "", 2, f.Connection})))
            Assert.True(CBool(transfer.Invoke(Nothing, {1, "", "", 3, f.Connection})))
            Assert.Equal(0L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF4805")))
        End Using
    End Sub

    ''' <summary>The full transfer of an entity with no 480.6A forms (no summary, then an empty summary, as for empty 6B and 6C) still transfers 6C and 6D.</summary>
    <Fact>
    Public Sub FullTransferWithNoTypeAFormsTransfersTheOtherTypes()
        Using f As New F4805File
            f.Add4806("5", 10D, 1D)
            f.Add4806("X", 10D, 1D)
            Dim transfer = GetType(NavigationControl).Assembly.GetType("GarmeVel.modTransfertoReturns").GetMethod("FillReturn")
            Dim got = Function(t As Integer) CStr(f.Scalar("SELECT F4805NumberOfDocuments || '|' || F4805AmountWithheld || '|' || F4805TotalAmountPaid FROM tblF4805 WHERE TypeOf480 = " & t))
            ' One "5" form gives 6C 110 paid and 11 withheld. One "X" form gives 6D 100 paid and 7
            ' withheld.
            Assert.True(CBool(transfer.Invoke(Nothing, {f.Connection, 1, "", ""})))
            Assert.Equal("1|11|110", got(3))
            Assert.Equal("1|7|100", got(4))
            ' Removes the 6C forms and adds empty 6A and 6B summaries before transferring again.
            f.Sql("DELETE FROM tblF4806X WHERE F4806XType = '5'; INSERT INTO tblF4805 (EntityID, TypeOf480) VALUES (1, 1), (1, 2);")
            f.Add4806("X", 10D, 1D)
            Assert.True(CBool(transfer.Invoke(Nothing, {f.Connection, 1, "", ""})))
            ' A second "X" form doubles 6D to 200 and 14, so the run gets past the empty types.
            Assert.Equal("2|14|200", got(4))
        End Using
    End Sub

    ''' <summary>Two entities with 480.7D forms in one file (a withholding host's): the second entity's summary gets its own totals.</summary>
    <Fact>
    Public Sub Transfers4807DTotalsOfTheSecondEntityToItsSummary()
        Using f As New F4805File
            f.Sql("INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyTypeofBusiness, CompanyTaxYear) VALUES (2, 'BETA CORP', '660654321', 'PO BOX 2', 'PONCE', 'PR', '00731', 3, '2011');" &
                  "INSERT INTO tblPayees (PayeeID, EntityID, Name) VALUES (2, 2, 'MARIA RIOS');" &
                  "INSERT INTO tblF4807D (EntityID, PayeeID, Line01Tot) VALUES (1, 1, 100), (1, 1, 200), (2, 2, 500);")
            Dim transfer = GetType(NavigationControl).Assembly.GetType("GarmeVel.modTransfertoReturns").GetMethod("FillReturnByTypeOf4806")
            Assert.True(CBool(transfer.Invoke(Nothing, {2, "", "", 9, f.Connection})))
            ' Only entity 2's single 500 row counts; entity 1's 100 and 200 rows are excluded.
            Assert.Equal("1|0|500", CStr(f.Scalar("SELECT F4805NumberOfDocuments || '|' || F4805AmountWithheld || '|' || F4805TotalAmountPaid FROM tblF4805 WHERE EntityID = 2 AND TypeOf480 = 9")))
        End Using
    End Sub

    ''' <summary>Under IEL the print carries the e-filed signature when every form of the type is filed, else the watermark.</summary>
    <Fact>
    Public Sub PrintsSignedWhenAllFiledElseWatermark()
        Using f As New F4805File
            f.Add4806("3", 10D, 1D)
            f.Sql("INSERT INTO tblF4805 (EntityID, TypeOf480, F4805NumberOfDocuments, F4805AmountWithheld, F4805TotalAmountPaid) VALUES (1, 2, 1, 10, 110);")
            Dim print As New Printpdf(f.TaxReturn)
            ' Builds the print data without writing a PDF.
            Dim doc = CType(F4805File.Run(print, "PrintDocument", 1), VALRENO.Utilities.PDFClass.PrintDocumentInfo)
            Assert.EndsWith("F4805_Rev0911.pdf", doc.template)
            Assert.Equal("ACME INC", doc.data.Rows(0)("CompanyName"))
            ' The company ID is printed with a hyphen after its first two digits.
            Assert.Equal("66-0123456", doc.data.Rows(0)("CompanyIDNumber1"))
            ' Withholding prints as "10", without decimals.
            Assert.Equal({"X", "X", "10", "Filed and signed electronically"}, {"Typeof480c6B", "TPTypeCorp", "F4805AmountWithheld1", "EFSigned"}.Select(Function(k) Par(doc, k)))
            ' One unfiled form of the type is enough to drop the signature and add the watermark.
            f.Add4806("3", 10D, 1D, False)
            doc = CType(F4805File.Run(print, "PrintDocument", 1), VALRENO.Utilities.PDFClass.PrintDocumentInfo)
            Assert.Equal("NOT FILED ELECTRONICALLY", Par(doc, "WatermarkIEL"))
            Assert.Null(Par(doc, "EFSigned"))
            ' This blank template gives the print button a file to fill in the Templates folder.
            f.Template("F4805_Rev0911.pdf", "CompanyName", "F4805TotalAmountPaid")
            Dim frm As New frm4805_rev0907(f.TaxReturn, 1)
            f.Container.Controls.Add(frm)
            CType(F4805File.Field(frm, "btnPrint"), Button).PerformClick()
            Dim text = F4805File.LastPdfText()
            Assert.True(text.Contains("ACME INC") AndAlso text.Contains("110") AndAlso text.Contains("FI"), text)
        End Using
    End Sub

    <Fact>
    Public Sub OpensTheBlankReturn()
        Using f As New F4805File
            f.Template("F4805_rev0907.PDF", "CompanyName")
            Dim nav = f.Nav()
            SelectItem(nav, "F480.5")
            F4805File.Run(nav, "QuartersListView_DoubleClick", nav, EventArgs.Empty)
            Assert.Empty(f.Messages)
            ' Template writes its file name as the page text, so the name showing up in the newest
            ' PDF proves this template was used.
            Assert.Contains("F4805_rev0907.PDF", F4805File.LastPdfText())
        End Using
    End Sub
End Class
