Imports System.Data.OleDb
Imports System.Reflection
Imports GarmeVel
Imports GarmeVel.PluginInterface3
Imports Mono.Data.Sqlite
Imports Xunit

' The 499R-3 plugin's jobs, run as the host runs them (IEL), on a data file made from the schema scripts.
Public Class R3Tests
    Implements IDisposable, IPluginHost

    ''' <summary>
    ''' The schema scripts create this file through SQLite. Everything after that goes through Conn
    ''' and its Jet OLE DB connection string.
    ''' </summary>
    Private ReadOnly File As String = IO.Path.Combine(IO.Path.GetTempPath(), "r3" & Guid.NewGuid().ToString("N") & ".I11")
    Private ReadOnly Conn As OleDbConnection
    Private ReadOnly TR As IELTaxReturn
    ''' <summary>
    ''' The form is shown in the constructor, so controls the plugin places in Container get
    ''' created.
    ''' </summary>
    Private ReadOnly Host As New Form With {.Size = New Drawing.Size(900, 800)}
    Private ReadOnly Container As New Panel With {.Dock = DockStyle.Fill}
    ''' <summary>
    ''' Declared WithEvents so that Answerer_Tick attaches through Handles. It polls for message
    ''' boxes every 100 ms.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Holds each box's text in the order the boxes were answered. The tests compare this list
    ''' against exact texts.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Returned as CurrentTaxYear. One test changes it to check that forms are gated by year.
    ''' </summary>
    Private Year As String = "2011"

    Public Sub New()
        ' The plugin shows English when the UI culture is "en".
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en")
        ' Goes up three levels from the test binaries to reach the schema scripts.
        Dim schema = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "GarmeVel", "Schema")
        Using c As New SqliteConnection("Data Source=" & File & ";Version=3")
            c.Open()
            ' Ordinal sorting runs the scripts in file-name order, independent of culture and of
            ' the order the file system lists them in.
            For Each f In IO.Directory.GetFiles(schema, "*.sql").OrderBy(Function(n) n, StringComparer.Ordinal)
                Using cmd = c.CreateCommand()
                    cmd.CommandText = IO.File.ReadAllText(f)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        ' Conn is kept closed. Exec opens it and closes it around each command, and the adapters
        ' and TR are given the same object.
        Conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & File)
        ' Entity 1's company row. The editor and print tests read its physical address and city
        ' back.
        Exec("INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, PostalAddress1, PhysicalAddress1, PhysicalCity, PhysicalState, PhysicalZipCode) VALUES (?, ?, ?, ?, ?, ?, ?, ?)",
             1, "ACME INC", "660123456", "PO BOX 1", "CALLE SOL 10", "SAN JUAN", "PR", "00901")
        ' TR wraps the same connection, with the 499R-3 form type selected.
        TR = New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F499R3)
        Host.Controls.Add(Container)
        Host.Show()
        ' The plugin gets this class as its host before Initialize runs. The answering timer
        ' starts only after both steps.
        Dim plugin As IIELReturn = New PluginInterface3.Plugin()
        plugin.Host = Me
        plugin.Initialize()
        Answerer.Start()
    End Sub

    ' Answers an open message box with Yes (or OK) and keeps its text.
    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        ' ToList takes a copy first, because answering a box closes it and changes OpenForms.
        ' Boxes are recognised by a type name that contains "MessageBox".
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name.Contains("MessageBox")).ToList()
            ' If the box's type has a private field msgbox_text, the text comes from that field;
            ' otherwise the form's caption is used.
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            Dim bs = Buttons(f).ToList()
            ' A Yes button is preferred, compared with the & mnemonic removed, then OK. A box with
            ' neither button is simply closed.
            Dim b = If(bs.FirstOrDefault(Function(x) x.Text.Replace("&", "") = "Yes"), bs.FirstOrDefault(Function(x) x.Text = "OK"))
            If b IsNot Nothing Then b.PerformClick() Else f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Recursive: each control's own buttons, followed by the buttons of all its descendants.
    ''' </summary>
    Private Shared Function Buttons(c As Control) As IEnumerable(Of Button)
        Return c.Controls.OfType(Of Button)().Concat(c.Controls.Cast(Of Control)().SelectMany(Function(x) Buttons(x)))
    End Function

    ''' <summary>
    ''' The timer stops before the form is disposed. Conn is then disposed so the file can be
    ''' deleted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Stop()
        Host.Dispose()
        Conn.Dispose()
        IO.File.Delete(File)
    End Sub

    Private Sub Exec(sql As String, ParamArray values() As Object)
        Using cmd As New OleDbCommand(sql, Conn)
            For Each v In values
                cmd.Parameters.AddWithValue("p", v)
            Next
            Conn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                Conn.Close()
            End Try
        End Using
    End Sub

    ' One W-2 with lines 1-4, 6-11 (wages, commissions, allowances, tips, reimbursed, withheld, retirement, CODA, Act 324, save and duplicate).
    Private Sub AddW2(efiled As Boolean, ParamArray v() As Decimal)
        ' v(0) to v(9) fill the W-2 lines in the order given above. Every W-2 belongs to entity 1
        ' and carries the same e-file date.
        Exec("INSERT INTO tblF499R2W2 (EntityID, F499R2W2Wages, F499R2W2Commissions, F499R2W2Allowances, F499R2W2Tips, F499R2W2ReimbursedExpenses, F499R2W2TaxWithheld, F499R2W2RetirementFund, F499R2W2ContCODAPlans, F499R2W2SalActNO324, F499R2W2SaveDuplicate, Efiled, EfiledDate) VALUES (1, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
             v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), efiled, New Date(2012, 1, 20))
    End Sub

    ''' <summary>
    ''' Refills entity 1's 499R-3 rows through the typed adapter on each call, so the assertions see
    ''' what the plugin last wrote.
    ''' </summary>
    Private Function R3() As dsClientData.tblF499R3DataTable
        Dim t As New dsClientData.tblF499R3DataTable
        Dim ta As New dsClientDataTableAdapters.tblF499R3TableAdapter With {.Connection = Conn}
        ta.Fill(t, 1)
        Return t
    End Function

    ''' <summary>
    ''' Single fails if the editor is missing from the container or appears more than once.
    ''' </summary>
    Private Function Editor() As frmF499R3_rev0106
        Return Container.Controls.OfType(Of frmF499R3_rev0106)().Single()
    End Function

    ''' <summary>
    ''' Calls a non-public instance method by name. Exceptions thrown inside reach the test wrapped
    ''' in a TargetInvocationException.
    ''' </summary>
    Private Shared Function Run(target As Object, method As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>
    ''' A new plugin for each call, as a menu click would create. It returns the NavigationControl
    ''' that RelatedControl builds for TR.
    ''' </summary>
    Private Function OpenFromMenu() As NavigationControl
        Return DirectCast(DirectCast(New PluginInterface3.Plugin(), IIELReturn).RelatedControl(TR), NavigationControl)
    End Function

    <Fact>
    Public Sub MenuButton_CreatesTheForm_TransfersW2Totals_AndOpensTheEditor()
        AddW2(False, 1000, 200, 50, 25, 10, 100, 30, 20, 5, 1)
        AddW2(False, 2000.5D, 0, 0, 0, 0, 150.25D, 0, 0, 0, 2)
        Assert.Equal(IELReturnTypeEnum.F499R3, DirectCast(New PluginInterface3.Plugin(), IIELReturn).ReturnType)
        OpenFromMenu()
        Dim row = R3().Single()
        Assert.Equal({3000.5D, 200, 50, 25, 3275.5D, 10, 250.25D, 30, 20, 5, 3},
                     {row.F499R301, row.F499R302, row.F499R303, row.F499R304, row.F499R305, row.F499R306, row.F499R307, row.F499R308, row.F499R309, row.F499R310, row.F499R311})
        Assert.Equal(2, row.F499R3NumberStatements)
        Assert.True(Editor().F499R301NumericTextBox.ReadOnly)
        ' Opening it again keeps the one form.
        OpenFromMenu()
        Assert.Equal(1, R3().Count)
    End Sub

    <Fact>
    Public Sub NoW2_LeavesTheAmounts()
        OpenFromMenu()
        ' No W-2 is on file. FillReturnIEL must still return True and keep the 77 set by hand.
        Exec("UPDATE tblF499R3 SET F499R301 = ? WHERE EntityID = ?", 77D, 1)
        Assert.True(modTransferToReturn.FillReturnIEL(TR, 1, "", ""))
        Assert.Equal(77D, R3().Single().F499R301)
    End Sub

    <Fact>
    Public Sub Delete_AsksTwice_ThenTheIELPanelMakesANewForm_OnePerEntity_YearsGated()
        OpenFromMenu()
        Dim nav = OpenFromMenu()
        Dim id = R3().Single()("F499R3ID")
        ' Reading Handle creates the list's window before an item is selected.
        Assert.NotEqual(IntPtr.Zero, nav.QuartersListView.Handle)
        nav.QuartersListView.Items("Q1").Selected = True
        ' The message box runs its own message loop, during which the timer still fires and
        ' answers both confirmations with Yes.
        Run(nav, "DeleteQuarterButton_Click", Nothing, EventArgs.Empty)
        Assert.Equal({"Are you sure you want to delete the Form for the year 2011?", "Once you delete this form all information will be lost. Do you want to continue?"}, Messages)
        Assert.NotEqual(id, R3().Single()("F499R3ID"))
        ' Year is unchanged, so a second form for the same year is refused.
        Run(nav, "AddQuarterButton_Click", Nothing, EventArgs.Empty)
        Assert.Equal("You can only create one form by tax year.", Messages.Last())
        Year = "2012"
        ' With Year moved on, the form is not yet offered, and the count stays at one.
        Run(nav, "AddQuarterButton_Click", Nothing, EventArgs.Empty)
        Assert.Equal("This form is not avalilable yet.", Messages.Last())
        Assert.Equal(1, R3().Count)
    End Sub

    <Fact>
    Public Sub TransferFromW2_OnDemand_TakesTheNewTotals()
        OpenFromMenu()
        AddW2(False, 500, 100, 0, 0, 0, 40, 0, 0, 0, 0)
        Assert.True(modTransferToReturn.FillReturn(TR, 1, "", ""))
        Dim row = R3().Single()
        Assert.Equal(500D, row.F499R301)
        Assert.Equal(600D, row.F499R305)
        Assert.Equal(1, row.F499R3NumberStatements)
    End Sub

    <Fact>
    Public Sub Edit_CloseWithTheSavePrompt_ThenSave()
        ' A regional English culture, the usual setting, keeps English headings and messages.
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en-US")
        OpenFromMenu()
        Dim frm = Editor()
        Assert.Equal("Basic Information", frm.CollapsablePanel1.HeaderText)
        frm.F499R3OperStartingDateTextBox.Text = "03/15/2005"
        ' WriteValue pushes the text to the bound source at once, without waiting for focus to
        ' leave the box.
        frm.F499R3OperStartingDateTextBox.DataBindings(0).WriteValue()
        frm.PhysicalCityTextBox.Text = "PONCE"
        frm.PhysicalCityTextBox.DataBindings(0).WriteValue()
        ' Cancel with pending changes asks whether to save. The timer's Yes saves both the form
        ' row and the company row, and the editor leaves the container.
        frm.btnCancel.PerformClick()
        Assert.Equal("Do you wish to save changes made?", Messages.Last())
        Assert.Empty(Container.Controls)
        Assert.Equal("03/15/2005", R3().Single()("F499R3OperStartingDate"))
        Dim bi As New dsClientData.tblBasicInfoDataTable
        Dim ta As New dsClientDataTableAdapters.tblBasicInfoTableAdapter With {.Connection = Conn}
        ta.Fill(bi, 1)
        Assert.Equal("PONCE", bi(0)("PhysicalCity"))
        OpenFromMenu()
        frm = Editor()
        frm.F499R3OperStartingDateTextBox.Text = "04/01/2005"
        frm.F499R3OperStartingDateTextBox.DataBindings(0).WriteValue()
        ' Save confirms without closing the editor.
        frm.btnSave.PerformClick()
        Assert.Equal("Changes saved succesfully!", Messages.Last())
        Assert.Equal("04/01/2005", R3().Single()("F499R3OperStartingDate"))
    End Sub

    <Fact>
    Public Sub Editor_ForAnEntityWithNoForm_ClosesWithoutAsking()
        ' Entity 2 has no form, so closing has nothing to ask about and no box appears.
        Using frm As New frmF499R3_rev0106(TR, 2)
            Assert.True(frm.CloseForm())
        End Using
        Assert.Empty(Messages)
    End Sub

    <Theory>
    <InlineData("PhysicalAddress1TextBox", "", "Please include the postal address.")>
    <InlineData("PhysicalAddress1TextBox", "A 1", "Please include a minimum of 4 characters for the postal address.")>
    <InlineData("PhysicalCityTextBox", "SJ", "Please include a minimum of 4 characters for the municipality.")>
    <InlineData("PhysicalStateTextBox", "P1", "Please enter a valid state")>
    <InlineData("PhysicalZipCodeMaskedTextBox", "0090", "Please include a minimum of 5 digits for the zip code.")>
    <InlineData("F499R3OperStartingDateTextBox", "01/01/2012", "Please use a valid date. (MONTH/DAY/YEAR)")>
    <InlineData("F499R3OperStartingDateTextBox", "", "Please use a valid date. (MONTH/DAY/YEAR)")>
    Public Sub Validations_RejectBadFields(box As String, value As String, message As String)
        OpenFromMenu()
        Dim frm = Editor()
        ' A valid date is set first, so the only failing field is the one this case changes.
        frm.F499R3OperStartingDateTextBox.Text = "12/31/2011"
        Assert.True(CBool(Run(frm, "ValidData")))
        ' Designer controls are declared WithEvents, which VB exposes as non-public properties, so
        ' they are read through GetProperty.
        Dim c = DirectCast(frm.GetType().GetProperty(box, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm), Control)
        c.Text = value
        Assert.False(CBool(Run(frm, "ValidData")))
        ' Errors on the starting date are shown on the lblDateStart label; every other error is
        ' shown on its own box.
        Assert.Equal(message, frm.CEGerror.GetError(If(box.StartsWith("F499R3Oper"), frm.lblDateStart, c)))
    End Sub

    <Fact>
    Public Sub PrintPreview_FillsTheFigures_MarksNotEFiled_AndAmendedWhenW2cExists()
        AddW2(False, 1000, 0, 0, 0, 0, 80, 0, 0, 0, 0)
        OpenFromMenu()
        ' A W-2c row for entity 1 makes the printed return amended.
        Exec("INSERT INTO tblF499R2cW2c (EntityID, Efiled) VALUES (?, ?)", 1, False)
        Dim p As New Printpdf(TR)
        ' PrintDocument is called directly for entity 1, so its data and parameters can be
        ' inspected before the preview below.
        Dim doc = DirectCast(Run(p, "PrintDocument", 1), VALRENO.Utilities.PDFClass.PrintDocumentInfo)
        Assert.Equal(1000D, doc.data.Rows(0)("F499R301"))
        Assert.Equal("CALLE SOL 10", doc.data.Rows(0)("PhysicalAddress1"))
        Dim pars = doc.parameters.ToDictionary(Function(kv) kv.Key, Function(kv) kv.Value)
        ' A W-2 that is not e-filed brings the watermark and no signature.
        Assert.Equal(GarmeVel.My.Resources.ReportsAndMessages.ReportWatermarkNoEF, pars("WatermarkIEL"))
        Assert.Equal("True", pars("F499R3Amended"))
        Assert.False(pars.ContainsKey("EFSigned"))
        p.PrintOrSave(PDFAction.Preview, 1)
    End Sub

    <Fact>
    Public Sub PrintPreview_AllEFiled_IsSignedWithTheEFileDate()
        AddW2(True, 1000, 0, 0, 0, 0, 80, 0, 0, 0, 0)
        OpenFromMenu()
        Dim doc = DirectCast(Run(New Printpdf(TR), "PrintDocument", 1), VALRENO.Utilities.PDFClass.PrintDocumentInfo)
        Dim pars = doc.parameters.ToDictionary(Function(kv) kv.Key, Function(kv) kv.Value)
        Assert.True(pars.ContainsKey("EFSigned"))
        ' The date parameter is the W-2's e-file date as CStr formats it.
        Assert.Equal(CStr(New Date(2012, 1, 20)), pars("F499R3Date"))
        Assert.False(pars.ContainsKey("WatermarkIEL"))
    End Sub

    <Fact>
    Public Sub BlankForms_OpenBothTemplates()
        Dim nav = OpenFromMenu()
        Dim list = nav.QuartersListView
        Assert.NotEqual(IntPtr.Zero, list.Handle)
        ' Each blank template is selected in turn and opened through the double-click handler.
        For Each item As ListViewItem In list.Groups("BlankReturnsGroup").Items
            item.Selected = True
            Assert.Same(item, list.SelectedItems(0))
            ' A missing template or a failed fill reaches the (absent) error handler and fails here.
            Run(nav, "QuartersListView_DoubleClick", list, EventArgs.Empty)
        Next
    End Sub

    ' The host's side: the return container, the program folder (its Templates), the tax year. Errors
    ' reach no handler, so they fail the test.
    Public Event OnEntitySelectedChanged(IELTaxReturn As IELTaxReturn) Implements IPluginHost.OnEntitySelectedChanged
    ''' <summary>
    ''' Every return is given the same container.
    ''' </summary>
    Public ReadOnly Property TaxReturnContainer(TaxReturn As IELTaxReturn) As Panel Implements IPluginHost.TaxReturnContainer
        Get
            Return Container
        End Get
    End Property
    Public ReadOnly Property ApplicationPath As String Implements IPluginHost.ApplicationPath
        Get
            ' Two levels above the test binaries, where the plugin looks for its Templates.
            Return IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", ".."))
        End Get
    End Property
    Public ReadOnly Property ErrorHandler As VALRENO.Utilities.ErrorHandler Implements IPluginHost.ErrorHandler
        Get
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property ApplicationDataPath As String Implements IPluginHost.ApplicationDataPath
        Get
            Return IO.Path.GetTempPath()
        End Get
    End Property
    ''' <summary>
    ''' Left empty, because this host searches for no plugins.
    ''' </summary>
    Public Sub FindPlugins(Path As String) Implements IPluginHost.FindPlugins
    End Sub
    Public ReadOnly Property CurrentTaxYear As String Implements IPluginHost.CurrentTaxYear
        Get
            Return Year
        End Get
    End Property
End Class
