Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports Xunit

''' <summary>
''' The 480.6B.1 and 480.30 panels under the withholding host (PluginInterface.Plugin) and the annual host
''' (PluginInterface2.Plugin), on the data file the example host creates.
''' </summary>
Public Class PanelJobTests
    Implements IDisposable

    ''' <summary>Each test's answerer, stopped after the test whether it passed or not (xunit disposes the class after each test).</summary>
    Private answerer As Timer

    ''' <summary>
    ''' Disposing the timer stops its ticks, so one test's answerer cannot act on forms opened by
    ''' the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If answerer IsNot Nothing Then answerer.Dispose()
    End Sub

    ''' <summary>
    ''' The named method must be a non-public instance method on the target's type; event handlers
    ''' are called with a sender and EventArgs.Empty as their arguments.
    ''' </summary>
    Private Shared Function Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>The host's blank data file for the entry class: the withholding (or payroll) host's, or the annual host's.</summary>
    Private Shared Function HostFile(ByVal entry As String, ByVal folder As String, Optional ByVal payroll As Boolean = False) As PayrollTaxReturn
        ' The annual entry always gets the annual file with the payroll host's script, and the
        ' payroll flag is not read for it.
        If entry = "PluginInterface2.Plugin" Then Return Global.HostExample.HostExample.OpenBlank(New AnnualTaxReturn(Path.Combine(folder, "Annual.dat")), ownScript:="PayrollHost.sql")
        If payroll Then Return Global.HostExample.HostExample.OpenBlank(New PayrollTaxReturn(Path.Combine(folder, "Payroll.dat")), ownScript:="PayrollHost.sql")
        ' The withholding file is opened with the host's table list and its own script; this is
        ' the default for the first entry class when payroll is False.
        Return Global.HostExample.HostExample.OpenBlank(New InformativeTaxReturn(Path.Combine(folder, "Withholding.dat")), Global.HostExample.HostExample.WithholdingTables, "WithholdingHost.sql")
    End Function

    ''' <summary>The plugin's entry class given its host, initialized, with its tables made in the host's file.</summary>
    Private Shared Function Load(ByVal assemblyName As String, ByVal entry As String, ByVal folder As String, ByVal taxReturn As PayrollTaxReturn) As Object
        ' The entry class is found by name under GarmeVel, and the calls below are late-bound on
        ' Object: the annual entry takes an AnnualHost and Initialize(True), any other entry takes
        ' a WithholdingHost and Initialize().
        Dim plugin As Object = Activator.CreateInstance(Assembly.Load(assemblyName).GetType("GarmeVel." & entry, True))
        If entry = "PluginInterface2.Plugin" Then
            plugin.Host = New Global.HostExample.AnnualHost(folder)
            plugin.Initialize(True)
        Else
            plugin.Host = New Global.HostExample.WithholdingHost(folder)
            plugin.Initialize()
        End If
        ' CreateStructure must succeed in the given file, so each plugin's tables exist before a
        ' test inserts rows into them.
        Assert.True(plugin.CreateStructure(taxReturn))
        Return plugin
    End Function

    ''' <summary>Answers message boxes Yes or OK and closes report previews, keeping their texts and the previews' tables.</summary>
    Private Shared Function Answer(ByVal messages As List(Of String), Optional ByVal reports As List(Of DataTable) = Nothing) As Timer
        ' On each 100 ms tick, every open report preview has its first data table kept and is
        ' closed; a caller that expects a preview must pass a reports list, because Add is called
        ' on it.
        Dim answerer As New Timer With {.Interval = 100}
        AddHandler answerer.Tick, Sub()
                                      For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          If TypeOf f Is VALRENO.Utilities.ReportPreview Then
                                              reports.Add(CType(f, VALRENO.Utilities.ReportPreview).Report.DataSource.Tables(0)) : f.Close()
                                          ElseIf f.GetType().Name = "MessageBoxForm" Then
                                              ' MessageBoxForm's private fields give the box's
                                              ' text and its buttons; setting DialogResult ends
                                              ' the box's loop, with Yes for a Yes/No box and OK
                                              ' for any other.
                                              messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                              f.DialogResult = If(CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons) = MessageBoxButtons.YesNo, DialogResult.Yes, DialogResult.OK)
                                          End If
                                      Next
                                  End Sub
        answerer.Start()
        Return answerer
    End Function

    ''' <summary>499R-3's Transfer from W-2 fills its lines from two W-2s, through the host's file's saved query of their sums.</summary>
    <Theory>
    <InlineData("PluginInterface.Plugin")>
    <InlineData("PluginInterface2.Plugin")>
    Public Sub F499R3TransferFromW2(ByVal entry As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim messages As New List(Of String)
        answerer = Answer(messages)
        Dim taxReturn As PayrollTaxReturn = HostFile(entry, folder, payroll:=True)
        Load("GarmeVel.W2", entry, folder, taxReturn)
        Dim plugin As Object = Load("GarmeVel.F499R3", entry, folder, taxReturn)
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (EntityID, F499R2W2EmployeeID, F499R2W2Wages, F499R2W2Commissions, F499R2W2TaxWithheld) VALUES (1, 1, 30000, 1000, 2500), (1, 2, 20000, 500, 1500)"))
        ' get_RelatedControl is the property getter called late-bound; TransferData is the
        ' control's own non-public method.
        Run(plugin.get_RelatedControl(taxReturn), "TransferData")

        ' No message box means the transfer raised no complaint while filling the lines.
        Assert.Empty(messages)
        ' The five columns are joined with '|' into one value, so a single scalar checks the count
        ' and all four amounts: "2|50000|1500|51500|4000".
        Assert.Equal("2|50000|1500|51500|4000", CStr(New OleDb.OleDbCommand("SELECT F499R3NumberStatements || '|' || F499R301 || '|' || F499R302 || '|' || F499R305 || '|' || F499R307 FROM tblF499R3", taxReturn.FileConnection).ExecuteScalar()))
        taxReturn.CloseConnection()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' W-2 Delete Selected under the annual host deletes the employee and, by the host's file's rule, his W-2 with him:
    ''' one W-2 and one employee are left, and the Treasury's e-file counts one.
    ''' </summary>
    <Fact>
    Public Sub W2DeleteSelectedUnderTheAnnualHost()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim messages As New List(Of String)
        answerer = Answer(messages)
        Dim taxReturn As PayrollTaxReturn = HostFile("PluginInterface2.Plugin", folder)
        Dim plugin As Object = Load("GarmeVel.W2", "PluginInterface2.Plugin", folder, taxReturn)
        ' Two employees for entity 1, ids 1 and 2, each given one W-2 below, and a control number
        ' range 100 to 199 for the W-2 table.
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblEmployees (EmployeeID, EntityID, SocialSecurityNo, FirstName, LastFather, Address1, City, State, ZipCode) VALUES (1, 1, '581001234', 'JUAN', 'RIVERA', 'CALLE 1', 'SAN JUAN', 'PR', '00901'), (2, 1, '582005678', 'MARIA', 'LOPEZ', 'CALLE 2', 'SAN JUAN', 'PR', '00901')"))
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (EntityID, F499R2W2EmployeeID, F499R2W2Wages) VALUES (1, 1, 30000), (1, 2, 20000)"))
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('tblF499R2W2', '000000100', '000000199', '000000100', 1)"))
        Dim nav As Control = plugin.RelatedControl(taxReturn)
        ' The rows the grid shows come from the control's non-public DsClientData property;
        ' marking IsSelected on employee 2's row is what Delete Selected acts on.
        Dim rows As DataTable = CType(nav.GetType().GetProperty("DsClientData", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(nav), DataSet).Tables("tblF499R2W2GridView")
        rows.Select("F499R2W2EmployeeID = 2").Single()("IsSelected") = True
        ' The handler is invoked with the control itself as sender.
        Run(nav, "DeleteSelectedFormsToolStripMenuItem_Click", nav, EventArgs.Empty)

        ' One W-2 and one employee remain, so deleting employee 2 also removed his W-2.
        Assert.Equal(1, taxReturn.GetData.RecordCount("F499R2W2ID", "tblF499R2W2"))
        Assert.Equal(1, taxReturn.GetData.RecordCount("EmployeeID", "tblEmployees"))
        Dim efile As Object = Activator.CreateInstance(Assembly.Load("GarmeVel.W2").GetType("GarmeVel.ElectronicFiling", True), taxReturn)
        ' The destination enum is nested in ElectronicFiling, hence the '+' in its type name.
        Dim treasury = [Enum].Parse(Assembly.Load("GarmeVel.W2").GetType("GarmeVel.ElectronicFiling+W2EFileDestination", True), "DeptOfTheTreasury")
        ' The record starting "RT0000001" on a new line is the one the test reads as the Treasury
        ' file's count of one W-2.
        Assert.Contains(vbLf & "RT0000001", CStr(efile.GetDiskString(treasury)))
        taxReturn.CloseConnection()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>480.6B.1 Validate with no municipality chosen lists the municipal code as the only error (F4806B1AddSaveAndValidate validates with one chosen).</summary>
    <Theory>
    <InlineData("PluginInterface.Plugin")>
    <InlineData("PluginInterface2.Plugin")>
    Public Sub F4806B1ValidateWithoutMunicipality(ByVal entry As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim messages As New List(Of String)
        Dim reports As New List(Of DataTable)
        answerer = Answer(messages, reports)
        Dim taxReturn As PayrollTaxReturn = HostFile(entry, folder)
        Dim nav As Control = Load("GarmeVel.F4806B1", entry, folder, taxReturn).RelatedControl(taxReturn)
        ' The 480.6B.1 row has its change of address and industry set, and the industrial code is
        ' set below, so the municipality is the one field left unset.
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblF4806B1 (EntityID, ChangeOfAddress, F4806B1TypeOfIndustry) VALUES (1, 2, 'SERVICES')"))
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("UPDATE tblBasicInfo SET CompanyIndustrialCode = '5400'"))
        Run(nav, "ValidateToolStripMenuItem_Click", nav, EventArgs.Empty)
        ' Validate shows its errors as a report preview; Answer keeps that preview's table, and
        ' exactly one preview is expected.
        Dim errors As DataRow = reports.Single().Rows(0)
        ' In the single error row, the only column holding True must be CompanyMuninIDFlag.
        Assert.Equal({"CompanyMuninIDFlag"}, errors.Table.Columns.Cast(Of DataColumn).Where(Function(c) Equals(errors(c), True)).Select(Function(c) c.ColumnName))
        taxReturn.CloseConnection()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Add opens a zeroed form; saved with the company's municipality, it validates with no errors.</summary>
    <Theory>
    <InlineData("PluginInterface.Plugin")>
    <InlineData("PluginInterface2.Plugin")>
    Public Sub F4806B1AddSaveAndValidate(ByVal entry As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim messages As New List(Of String)
        ' This test has its own answerer: it keeps each box's text and closes it, matching any
        ' form whose full type name contains "MessageBox".
        answerer = New Timer With {.Interval = 100}
        AddHandler answerer.Tick, Sub()
                                      For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().FullName.Contains("MessageBox")).ToList()
                                          messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                          f.Close()
                                      Next
                                  End Sub
        answerer.Start()
        Dim taxReturn As PayrollTaxReturn = HostFile(entry, folder)
        Dim plugin As Object = Load("GarmeVel.F4806B1", entry, folder, taxReturn)
        Dim nav As Control = plugin.RelatedControl(taxReturn)
        Dim window As New Form
        ' The host's container and the navigator sit in a shown window, so the editor that Add
        ' opens has a shown parent.
        window.Controls.Add(plugin.Host.TaxReturnContainer(taxReturn))
        window.Controls.Add(nav)
        window.Show()

        Run(nav, "AddQuarterButton_Click", nav, EventArgs.Empty)
        Assert.Equal(0D, CDec(taxReturn.GetData.LookUpValue("F4806B1_C2_L01", "tblF4806B1")))
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("UPDATE tblF4806B1 SET ChangeOfAddress = 2, F4806B1TypeOfIndustry = 'SERVICES'"))
        ' What the user enters in the editor: the industrial code and the municipality.
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("UPDATE tblBasicInfo SET CompanyIndustrialCode = '5400', CompanyMuninID = 65"))
        ' The editor is built on the same file for record 1 and placed in the host's container
        ' before SaveData, which must return True.
        Dim form As New frm4806B1_rev0907(taxReturn, 1)
        plugin.Host.TaxReturnContainer(taxReturn).Controls.Add(form)
        Assert.True(CBool(Run(form, "SaveData")))
        Run(nav, "ValidateToolStripMenuItem_Click", nav, EventArgs.Empty)

        ' The last message kept must be Validate's no-errors text, compared word for word as the
        ' program shows it.
        Assert.Equal("There were no error founds on your 480.6B.1", messages.Last())
        window.Dispose()
        taxReturn.CloseConnection()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' 480.30 transferred from a stored 480.6C opens in its editor, prints, gives its page reports and is filed
    ''' electronically (the folder dialog answered with the test's folder).
    ''' </summary>
    <Theory>
    <InlineData("PluginInterface.Plugin")>
    <InlineData("PluginInterface2.Plugin")>
    Public Sub F48030TransferOpenPrintAndEfile(ByVal entry As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim shown As New List(Of String)
        Dim handled As New HashSet(Of Form)
        answerer = New Timer With {.Interval = 100}
        AddHandler answerer.Tick, Sub()
                                      For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          ' Where a form has a private 'owner' field holding a
                                          ' FolderBrowserDialog, that form is the folder dialog:
                                          ' the test folder is set as its choice and it ends with
                                          ' OK.
                                          Dim owner = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)
                                          If owner IsNot Nothing AndAlso TypeOf owner.GetValue(f) Is FolderBrowserDialog Then
                                              CType(owner.GetValue(f), FolderBrowserDialog).SelectedPath = folder
                                              f.DialogResult = DialogResult.OK
                                          ElseIf f.GetType().Name = "ReportPreview" Then
                                              ' Mono ignores Close while the e-file's message box or folder dialog is up: counted once, closed on a later tick.
                                              If handled.Add(f) Then shown.Add(f.Text)
                                              f.Close()
                                          ElseIf f.GetType().FullName.Contains("MessageBox") Then
                                              ' The box's Yes or OK button is clicked, with the
                                              ' '&' of the Yes mnemonic removed before comparing;
                                              ' a box with neither is closed.
                                              Dim yes = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes" OrElse b.Text = "OK")
                                              If yes IsNot Nothing Then yes.PerformClick() Else f.Close()
                                          End If
                                      Next
                                  End Sub
        answerer.Start()
        Dim taxReturn As PayrollTaxReturn = HostFile(entry, folder)
        Load("GarmeVel.F4806X", entry, folder, taxReturn)
        Dim plugin As Object = Load("GarmeVel.F48030", entry, folder, taxReturn)
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblPayees (EntityID, Name) VALUES (1, 'MARIA LOPEZ')"))
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("UPDATE tblBasicInfo SET CompanyMuninID = 65"))
        ' One 480.6C (type '5') row is written for the only payee: 2000 paid and 200 withheld;
        ' MAX(PayeeID) picks the payee inserted just above.
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblF4806X (EntityID, F4806XType, PayeeID, F4806Paid01, F4806With01) SELECT 1, '5', MAX(PayeeID), 2000, 200 FROM tblPayees"))
        Dim nav As Control = plugin.RelatedControl(taxReturn)
        Dim window As New Form
        window.Controls.Add(plugin.Host.TaxReturnContainer(taxReturn))
        window.Controls.Add(nav)
        window.Show()
        Run(nav, "From4806CToolStripMenuItem_Click", nav, EventArgs.Empty)
        ' The transfer must leave the 480.30 editor as the first control in the host's container.
        Assert.IsType(Of frm48030_rev0907)(plugin.Host.TaxReturnContainer(taxReturn).Controls(0))
        ' What the user enters in the editor: the industrial code and part 2 agreeing with part 1.
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("UPDATE tblBasicInfo SET CompanyIndustrialCode = '5400'"))
        ' Part 2 is set to agree with part 1: 2000 paid and 200 withheld, the amounts of the
        ' stored 480.6C.
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("UPDATE tblF48030 SET F48030_C1_Total = 2000, F48030_C2_Total = 200, TaxPaidTotal = 2000, TaxWithTotal = 200"))
        Dim print As Object = Activator.CreateInstance(Assembly.Load("GarmeVel.F48030").GetType("GarmeVel.Printpdf"), taxReturn)
        ' PrintDocument(1) gives the page's document info, whose template must be the
        ' F48030_rev2311.pdf file.
        Dim doc = CType(print.GetType().GetMethod("PrintDocument", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(print, {1}), VALRENO.Utilities.PDFClass.PrintDocumentInfo)
        Assert.EndsWith("F48030_rev2311.pdf", doc.template)
        ' Page reports 1 and 2 each open a preview, so two previews titled "F480.30" are expected.
        nav.GetType().GetMethod("PrintReport").Invoke(nav, {1})
        nav.GetType().GetMethod("PrintReport").Invoke(nav, {2})
        Run(nav, "EFileToolStripMenuItem_Click", nav, EventArgs.Empty)
        ' About 400 ms of message pumping lets the answerer's later ticks close any preview still
        ' open after the e-file.
        For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next

        Assert.Equal({"F480.30", "F480.30"}, shown)
        ' The e-file is written into the chosen test folder as F48030Y11.txt, and the row's EFiled
        ' flag is left non-zero.
        Assert.True(File.Exists(Path.Combine(folder, "F48030Y11.txt")))
        Assert.NotEqual(0L, Convert.ToInt64(taxReturn.GetData.LookUpValue("EFiled", "tblF48030")))
        window.Dispose()
        taxReturn.CloseConnection()
        Directory.Delete(folder, True)
    End Sub

End Class
