Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports GarmeVel.PluginInterface3

''' <summary>
''' A company file made from the schema scripts, opened the way the host opens it, with the plugin
''' loaded under the IEL host. Message boxes are answered Yes/OK by a timer and their texts kept;
''' a report preview is closed and its data kept; a folder dialog chooses the file's folder.
''' The 480.6 tables and saved query of plugin 005 are made in their shape here only when its
''' script has not made them (test data only).
''' </summary>
Public Class F4806B1File
    Implements IPluginHost, IDisposable

    ''' <summary>
    ''' Unique per instance (GUID in "N" form), in the temp folder: Sql writes this file through
    ''' sqlite3, Connection reads the same file, the folder dialog is answered with its folder, and
    ''' Dispose deletes it.
    ''' </summary>
    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "f4806b1test_" & Guid.NewGuid().ToString("N") & ".I11")
    Public ReadOnly Connection As OleDbConnection
    Public ReadOnly TaxReturn As IELTaxReturn
    Public ReadOnly Plugin As New GarmeVel.PluginInterface3.Plugin
    Public ReadOnly Container As New Panel With {.Dock = DockStyle.Fill}
    Public ReadOnly Window As New Form With {.Width = 900, .Height = 700}
    ''' <summary>
    ''' Texts of the message boxes Answerer_Tick has answered, in the order answered; a test that
    ''' expects no box asserts this list is empty.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Set by Answerer_Tick to the first table of the last report preview seen; stays Nothing until
    ''' a preview opens.
    ''' </summary>
    Public Report As DataTable
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, so it still fires while a modal box runs its
    ''' own message loop, and every 100 ms it answers whatever dialog is open.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 100}

    ''' <summary>
    ''' Column list shared by both 480.6 tables: paid and withheld currency columns numbered 01 to
    ''' 11, then the filing flag, filing date and amended date; Add4806 fills them by the same
    ''' numbering.
    ''' </summary>
    Private Const Paid As String = "F4806Paid01 CURRENCY, F4806Paid02 CURRENCY, F4806Paid03 CURRENCY, F4806Paid04 CURRENCY, F4806Paid05 CURRENCY, F4806Paid06 CURRENCY, F4806Paid07 CURRENCY, F4806Paid08 CURRENCY, F4806Paid09 CURRENCY, F4806Paid10 CURRENCY, F4806Paid11 CURRENCY, " &
        "F4806With01 CURRENCY, F4806With02 CURRENCY, F4806With03 CURRENCY, F4806With04 CURRENCY, F4806With05 CURRENCY, F4806With06 CURRENCY, F4806With07 CURRENCY, F4806With08 CURRENCY, F4806With09 CURRENCY, F4806With10 CURRENCY, F4806With11 CURRENCY, EFiled BIT NOT NULL DEFAULT 0, EFiledDate DATETIME, AmendedDate TEXT"

    ''' <summary>
    ''' Climbs one folder per pass from the test's base directory until it reaches a folder holding
    ''' a "GarmeVel" subfolder, and returns that parent.
    ''' </summary>
    Public Shared Function Root() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(IO.Path.Combine(dir, "GarmeVel"))
            dir = IO.Path.GetDirectoryName(dir.TrimEnd("/"c, "\"c))
        Loop
        Return dir
    End Function

    Public Sub New()
        Dim root As String = F4806B1File.Root()
        ' Sorted by full path; all scripts share one folder, so this is name order, and the split
        ' below keeps that order.
        Dim scripts = Directory.GetFiles(IO.Path.Combine(root, "GarmeVel", "Schema"), "*.sql").OrderBy(Function(f) f).ToList()
        ' String "<" splits on the name prefix: "014_a.sql" < "015" runs here, while "015_b.sql"
        ' is >= "015" because it is longer with an equal prefix, so it runs after the tables
        ' below.
        For Each script In scripts.Where(Function(f) IO.Path.GetFileName(f) < "015")
            Sql(File.ReadAllText(script))
        Next
        ' Run between the two script batches, so every script numbered 015 and up runs after these
        ' tables and the view exist.
        Sql("CREATE TABLE IF NOT EXISTS tblF4806X (F4806XID INTEGER PRIMARY KEY AUTOINCREMENT, EntityID INTEGER, PayeeID INTEGER, F4806XType TEXT, " & Paid & ");" &
            "CREATE TABLE IF NOT EXISTS tblF4806XC (F4806XcID INTEGER PRIMARY KEY AUTOINCREMENT, F4806XID INTEGER, EntityID INTEGER, F4806XType TEXT, " & Paid & ");" &
            "CREATE VIEW IF NOT EXISTS qryF4806X_ElectronicFiling AS SELECT * FROM tblF4806X;" &
            "CREATE TABLE IF NOT EXISTS tblPayees (PayeeID INTEGER PRIMARY KEY AUTOINCREMENT, EntityID INTEGER, Name TEXT);")
        For Each script In scripts.Where(Function(f) IO.Path.GetFileName(f) >= "015")
            Sql(File.ReadAllText(script))
        Next
        ' Entity 1 and payee 1 are the rows that Add4806 and the tests hard-code; CompanyTaxYear
        ' matches CurrentTaxYear, and CompanyMuninID 65 is the value the print tests look for.
        Sql("INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhysicalAddress1, CompanyPhysicalCity, CompanyPhysicalState, CompanyPhysicalZip, CompanyTypeofBusiness, CompanyTaxYear, CompanyMuninID, CompanyIndustrialCode, ContactEmail) " &
            "VALUES (1, 'ACME INC', '660123456', 'PO BOX 1', '', 'SAN JUAN', 'PR', '00901', 'CALLE 1', 'SAN JUAN', 'PR', '00901', 3, '2011', 65, '5400', 'a@b.com');" &
            "INSERT INTO tblPayees (PayeeID, EntityID, Name) VALUES (1, 1, 'JUAN DEL PUEBLO');")
        ' Made only after every sqlite3 write of the setup has finished; it is opened lazily by
        ' Scalar.
        Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path)
        TaxReturn = New IELTaxReturn(Connection, IELTaxReturn.SelectedFormTypeEnum.F4806B)
        ' The plugin's screens speak English only when the culture is "en" (the IEL host's language).
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en")
        ' Host is set before Initialize so the plugin can reach the host's members while it
        ' initializes.
        Plugin.Host = Me
        Plugin.Initialize()
        Window.Controls.Add(Container)
        ' The window is shown before the timer starts, so dialogs raised later have a visible
        ' owner to appear over.
        Window.Show()
        Answerer.Start()
    End Sub

    ''' <summary>The plugin's side panel, placed in the window as the host places it.</summary>
    Public Function Nav() As NavigationControl
        ' Docked left, beside Container, which fills the rest of the window, as in the host's
        ' layout.
        Dim c = CType(Plugin.RelatedControl(TaxReturn), NavigationControl)
        c.Dock = DockStyle.Left
        Window.Controls.Add(c)
        Return c
    End Function

    ''' <summary>A blank form in the program's Templates folder with a text field per name.</summary>
    Public Sub Template(ByVal name As String, ParamArray fields() As String)
        ' Under ApplicationPath, that is, the test's base directory; Dispose deletes only the data
        ' file, so templates written here remain.
        Dim dir = IO.Path.Combine(ApplicationPath, "Templates")
        Directory.CreateDirectory(dir)
        Using fs = File.Create(IO.Path.Combine(dir, name))
            Dim d As New iTextSharp.text.Document
            Dim w = iTextSharp.text.pdf.PdfWriter.GetInstance(d, fs)
            d.Open()
            d.Add(New iTextSharp.text.Paragraph(name))
            For i = 0 To fields.Length - 1
                ' Field i spans y from 600-30i to 620-30i: i=0 gives 600..620 and i=2 gives
                ' 540..560, so fields are 20 points tall and stacked 30 apart, each named by the
                ' field name passed in.
                w.AddAnnotation(New iTextSharp.text.pdf.TextField(w, New iTextSharp.text.Rectangle(40, 600 - 30 * i, 400, 620 - 30 * i), fields(i)).GetTextField())
            Next
            ' Closing the document before the Using disposes the stream is what writes the PDF
            ' out.
            d.Close()
        End Using
    End Sub

    ''' <summary>The text of the newest PDF the program wrote to the temp folder.</summary>
    Public Shared Function LastPdfText() As String
        ' Picks the newest GarmeVel_*.pdf in temp by write time; Last throws when there is none.
        Dim pdf = New DirectoryInfo(IO.Path.GetTempPath()).GetFiles("GarmeVel_*.pdf").OrderBy(Function(x) x.LastWriteTimeUtc).Last()
        ' The "-" argument makes pdftotext write the text to standard output; the path is quoted
        ' so spaces in it survive.
        Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf.FullName & """ -") With {.RedirectStandardOutput = True, .UseShellExecute = False})
        Dim text = p.StandardOutput.ReadToEnd()
        ' Output is read to its end before waiting, so a full pipe buffer cannot stall the child
        ' process.
        p.WaitForExit()
        Return text
    End Function

    ''' <summary>Runs SQL on the file with the sqlite3 tool (test data only).</summary>
    Public Sub Sql(ByVal text As String)
        ' sqlite3 takes the statements on standard input; only standard error is captured, for the
        ' exception text.
        Dim p As New Process With {.StartInfo = New ProcessStartInfo("sqlite3", """" & Path & """") With {
            .RedirectStandardInput = True, .RedirectStandardError = True, .UseShellExecute = False}}
        p.Start()
        ' Closing input ends sqlite3's session, so it runs everything written and then exits.
        p.StandardInput.Write(text)
        p.StandardInput.Close()
        Dim err As String = p.StandardError.ReadToEnd()
        p.WaitForExit()
        ' A nonzero exit code becomes an exception carrying sqlite3's error output.
        If p.ExitCode <> 0 Then Throw New Exception(err)
    End Sub

    Public Function Scalar(ByVal sql As String) As Object
        ' Opens on first use and stays open until Dispose closes it.
        If Connection.State <> ConnectionState.Open Then Connection.Open()
        Return New OleDbCommand(sql, Connection).ExecuteScalar()
    End Function

    ''' <summary>Stores one 480.6 form of the type code ("2", "3", "5", "X"): every PaidNN is paid, every WithNN with.</summary>
    Public Sub Add4806(ByVal type As String, ByVal paid As Decimal, ByVal withheld As Decimal, Optional ByVal filed As Boolean = True)
        ' i=3 gives "F4806Paid03, F4806With03", so the list holds 22 columns in pairs.
        Dim cols = Enumerable.Range(1, 11).Select(Function(i) String.Format("F4806Paid{0:00}, F4806With{0:00}", i))
        ' Each entry pairs with the same position in cols: paid 10 and withheld 1 give "10, 1"
        ' eleven times.
        Dim vals = Enumerable.Range(1, 11).Select(Function(i) paid & ", " & withheld)
        ' Entity 1 and payee 1 are the seeded rows; filed is stored as -1, otherwise 0; the filing
        ' date is fixed.
        Sql(String.Format("INSERT INTO tblF4806X (EntityID, PayeeID, F4806XType, EFiled, EFiledDate, {0}) VALUES (1, 1, '{1}', {2}, '2012-01-20 00:00:00', {3});", String.Join(", ", cols), type, If(filed, -1, 0), String.Join(", ", vals)))
    End Sub

    Public Shared Function Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        ' Looks the method up by name at any visibility and passes args in order; an overloaded
        ' name makes GetMethod throw, and a missing one leaves Nothing to be invoked.
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static).Invoke(target, args)
    End Function

    Public Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim all = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        ' Tries the exact field name, then the name with a leading underscore, so a control
        ' exposed through a WithEvents property is read from its backing field.
        Dim fi = If(target.GetType().GetField(name, all), target.GetType().GetField("_" & name, all))
        ' When neither field exists, falls back to a property of that name.
        Return If(fi IsNot Nothing, fi.GetValue(target), target.GetType().GetProperty(name, all).GetValue(target))
    End Function

    ''' <summary>Answers the open message box (Yes where offered, else OK).</summary>
    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        ' Takes a snapshot first, because closing forms changes OpenForms while the loop runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf f Is VALRENO.Utilities.ReportPreview Then
                Report = CType(f, VALRENO.Utilities.ReportPreview).Report.DataSource.Tables(0) : f.Close() : Continue For
            End If
            If f.Text = "Browse For Folder" Then
                ' Sets the dialog's SelectedPath, reached through the form's private "owner"
                ' field, to the data file's folder, then clicks OK; the e-file-to-disk test
                ' depends on this folder.
                CType(f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), FolderBrowserDialog).SelectedPath = IO.Path.GetDirectoryName(Path)
                AllControls(f).OfType(Of Button)().First(Function(x) x.Text = "OK").PerformClick() : Continue For
            End If
            If TypeOf f Is frmIndustrialCodes Then
                ' In the industrial-code picker, selects the first parent entry and clicks the
                ' "cmd" button.
                CType(Field(f, "cmbParent"), ComboBox).SelectedIndex = 0 : CType(Field(f, "cmd"), Button).PerformClick() : Continue For
            End If
            ' Every other form that is not a message box is left alone.
            If Not f.GetType().FullName.Contains("MessageBox") Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' Takes the box's private text field when it exists; otherwise falls back to the
            ' window title.
            Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            Dim buttons = AllControls(f).OfType(Of Button)().ToList()
            ' Prefers a Yes button, matched by its result or by its text with "&" removed; failing
            ' that, OK; when neither is found, the box is just closed.
            Dim b = If(buttons.FirstOrDefault(Function(x) x.DialogResult = DialogResult.Yes OrElse x.Text.Replace("&", "") = "Yes"), buttons.FirstOrDefault(Function(x) x.DialogResult = DialogResult.OK OrElse x.Text = "OK"))
            If b IsNot Nothing Then b.PerformClick() Else f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Recursive and depth-first: each control comes before its descendants.
    ''' </summary>
    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>
    ''' The timer is stopped first so no tick touches disposed forms, and the connection is closed
    ''' before the file it holds is deleted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Stop()
        Window.Dispose()
        Connection.Close()
        File.Delete(Path)
    End Sub

    ''' <summary>
    ''' Every tax return is given the same Container.
    ''' </summary>
    Public ReadOnly Property TaxReturnContainer(ByVal tr As IELTaxReturn) As Panel Implements IPluginHost.TaxReturnContainer
        Get
            Return Container
        End Get
    End Property
    Public ReadOnly Property ApplicationPath As String Implements IPluginHost.ApplicationPath
        Get
            Return AppDomain.CurrentDomain.BaseDirectory
        End Get
    End Property
    Public ReadOnly Property ErrorHandler As New VALRENO.Utilities.ErrorHandler Implements IPluginHost.ErrorHandler
    Public ReadOnly Property ApplicationDataPath As String Implements IPluginHost.ApplicationDataPath
        Get
            Return IO.Path.GetTempPath()
        End Get
    End Property
    Public ReadOnly Property CurrentTaxYear As String Implements IPluginHost.CurrentTaxYear
        Get
            ' Matches the seeded CompanyTaxYear.
            Return "2011"
        End Get
    End Property
    Public Event OnEntitySelectedChanged(ByVal tr As IELTaxReturn) Implements IPluginHost.OnEntitySelectedChanged
    ''' <summary>
    ''' Empty: the fixture loads its one plugin directly, so no plugin search happens.
    ''' </summary>
    Public Sub FindPlugins(ByVal Path As String) Implements IPluginHost.FindPlugins
    End Sub
End Class
