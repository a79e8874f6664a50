Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports GarmeVel.PluginInterface3

''' <summary>
''' A company file made from the schema scripts, opened the way the host opens it, with the plugin
''' loaded under the IEL host. Message boxes are answered Yes/OK and report previews closed by a
''' timer; the message texts are kept.
''' </summary>
Public Class F4807DFile
    Implements IPluginHost, IDisposable

    ''' <summary>
    ''' Each fixture gets its own file name from a new GUID. The sqlite3 calls in Sql create the
    ''' file at this path, and Dispose deletes it.
    ''' </summary>
    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "f4807dtest_" & Guid.NewGuid().ToString("N") & ".I11")
    Public ReadOnly DataPath As String = IO.Path.Combine(IO.Path.GetTempPath(), "f4807ddata_" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Connection As OleDbConnection
    Public ReadOnly TaxReturn As IELTaxReturn
    Public ReadOnly Plugin As New GarmeVel.PluginInterface3.Plugin
    Public ReadOnly Container As New Panel With {.Dock = DockStyle.Fill}
    Public ReadOnly Window As New Form With {.Width = 900, .Height = 700}
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Previews As New List(Of String)
    ''' <summary>
    ''' Ticks every 100 ms once the constructor starts it. Answerer_Tick then dismisses any message
    ''' box or report preview that a test's action left open.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 100}

    ''' <summary>
    ''' The steps run in a fixed order: find the folder holding GarmeVel, build the schema, seed the
    ''' entity with EntityID 1 (AddForm relies on it), then create the tax return and set
    ''' Plugin.Host before Initialize. The window is shown only after that.
    ''' </summary>
    Public Sub New(Optional ByVal formType As IELTaxReturn.SelectedFormTypeEnum = IELTaxReturn.SelectedFormTypeEnum.F4807D)
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        ' Climbs one directory at a time from the test binaries. If no ancestor contains GarmeVel,
        ' GetDirectoryName finally returns Nothing and Path.Combine throws.
        Do Until Directory.Exists(IO.Path.Combine(root, "GarmeVel"))
            root = IO.Path.GetDirectoryName(root.TrimEnd("/"c, "\"c))
        Loop
        Directory.CreateDirectory(DataPath)
        ' Scripts are sorted by full path, so within the Schema folder they run in file-name
        ' order. Each script runs in its own sqlite3 process.
        For Each script In Directory.GetFiles(IO.Path.Combine(root, "GarmeVel", "Schema"), "*.sql").OrderBy(Function(f) f)
            Sql(File.ReadAllText(script))
        Next
        Sql("INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, ContactPerson, ContactPhone) " &
            "VALUES (1, 'ACME INC', '660123456', 'PO BOX 1', '', 'SAN JUAN', 'PR', '00901', '7875551234', 3, '2011', 'ANA', '7875551234');")
        ' The connection is only created here. Scalar opens it on first use.
        Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path)
        TaxReturn = New IELTaxReturn(Connection, formType)
        Plugin.Host = Me
        Plugin.Initialize()
        ' UI-thread exceptions are recorded as text in Messages rather than crashing the run, so
        ' tests can assert on them.
        AddHandler Application.ThreadException, Sub(s, e) Messages.Add(e.Exception.ToString())
        Window.Controls.Add(Container)
        Window.Show()
        ' Pumps messages once so the window is created before the timer begins looking through
        ' open forms.
        Application.DoEvents()
        Answerer.Start()
    End Sub

    ''' <summary>The plugin's side panel, placed in the window as the host places it.</summary>
    Public Function Nav() As NavigationControl
        ' Every call adds the control to the window again and docks it left.
        Dim c = CType(Plugin.RelatedControl(TaxReturn), NavigationControl)
        c.Dock = DockStyle.Left
        Window.Controls.Add(c)
        Return c
    End Function

    ''' <summary>Stores a payee and its 480.7D with Line01 amount/interest; returns the form's ID.</summary>
    Public Function AddForm(ByVal ssn As String, ByVal name As String, ByVal amount As Decimal, ByVal interest As Decimal, Optional ByVal filed As Boolean = False) As Integer
        ' Values are formatted straight into the SQL: {0} is the SSN and {1} the name, so a quote
        ' in either breaks the statement. For example, amount 100.5, interest 2 and filed True
        ' store Line01Tot 100.5, Line01Int 2 and EFiled -1. MAX(PayeeID) links the form to the
        ' payee inserted just before it.
        Sql(String.Format("INSERT INTO tblPayees (EntityID, Name, SocialSecurityNo, PayeeAddress1, PayeeAddress2, PayeeCity, PayeeState, PayeeZip) VALUES (1, '{1}', '{0}', 'CALLE 1', '', 'PONCE', 'PR', '00731');" &
            "INSERT INTO tblF4807D (EntityID, PayeeID, CustomerNo, Line01Acc, Line01Tot, Line01Int, EFiled) VALUES (1, (SELECT MAX(PayeeID) FROM tblPayees), 'C-100', 'ACC1', {2}, {3}, {4});",
            ssn, name, amount, interest, If(filed, -1, 0)))
        ' Assumes the row just inserted holds the highest F4807DID.
        Return CInt(Scalar("SELECT MAX(F4807DID) FROM tblF4807D"))
    End Function

    ''' <summary>Pumps the window's messages until the condition holds (at most 5 s).</summary>
    Public Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        ' On timeout the method returns without error, so callers must check the condition again
        ' themselves.
        Dim until = Now.AddSeconds(5)
        Do Until condition() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Runs SQL on the file with the sqlite3 tool (test data only).</summary>
    Public Sub Sql(ByVal text As String)
        ' Needs sqlite3 on the PATH. The path is quoted so spaces survive, and the script is fed
        ' through standard input.
        Dim p As New Process With {.StartInfo = New ProcessStartInfo("sqlite3", """" & Path & """") With {
            .RedirectStandardInput = True, .RedirectStandardError = True, .UseShellExecute = False}}
        p.Start()
        p.StandardInput.Write(text)
        p.StandardInput.Close()
        ' Standard error is read to the end before WaitForExit, so a full error pipe cannot block
        ' the child process. Any nonzero exit code throws with that text.
        Dim err As String = p.StandardError.ReadToEnd()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception(err)
    End Sub

    Public Function Scalar(ByVal sql As String) As Object
        If Connection.State <> ConnectionState.Open Then Connection.Open()
        Return New OleDbCommand(sql, Connection).ExecuteScalar()
    End Function

    ''' <summary>
    ''' Looks the method up by name only: an overloaded name raises AmbiguousMatchException, and an
    ''' unknown name leaves a null that fails at Invoke.
    ''' </summary>
    Public Shared Function Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static).Invoke(target, args)
    End Function

    Public Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim all = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        ' Tries the plain field first, then the underscore-prefixed backing field, and finally
        ' falls back to a property of the same name.
        Dim fi = If(target.GetType().GetField(name, all), target.GetType().GetField("_" & name, all))
        Return If(fi IsNot Nothing, fi.GetValue(target), target.GetType().GetProperty(name, all).GetValue(target))
    End Function

    ''' <summary>Answers the open message box (Yes where offered, else OK) and closes report previews.</summary>
    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        ' Takes a snapshot first, because closing forms changes Application.OpenForms while the
        ' loop runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf f Is VALRENO.Utilities.ReportPreview Then
                Previews.Add(f.Text)
                f.Close()
                Continue For
            End If
            If Not f.GetType().FullName.Contains("MessageBox") Then Continue For
            ' Records the private msgbox_text field when it exists, otherwise the window caption.
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            Dim buttons = AllControls(f).OfType(Of Button)().ToList()
            ' Prefers a Yes button to OK. The ampersand mnemonic is stripped only when matching
            ' the Yes caption. A box with neither button is simply closed.
            Dim b = If(buttons.FirstOrDefault(Function(x) x.DialogResult = DialogResult.Yes OrElse x.Text.Replace("&", "") = "Yes"), buttons.FirstOrDefault(Function(x) x.DialogResult = DialogResult.OK OrElse x.Text = "OK"))
            If b IsNot Nothing Then b.PerformClick() Else f.Close()
        Next
    End Sub

    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        ' Walks the control tree recursively, yielding each parent before its children.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is stopped before the window goes, so no tick runs against disposed forms. The
        ' connection is closed before the file is deleted so the file is no longer held open.
        Answerer.Stop()
        Window.Dispose()
        Connection.Close()
        File.Delete(Path)
    End Sub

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
            Return DataPath
        End Get
    End Property
    Public ReadOnly Property CurrentTaxYear As String Implements IPluginHost.CurrentTaxYear
        Get
            ' Matches the CompanyTaxYear '2011' seeded in the constructor.
            Return "2011"
        End Get
    End Property
    ''' <summary>
    ''' Declared to satisfy IPluginHost; nothing in this class raises it.
    ''' </summary>
    Public Event OnEntitySelectedChanged(ByVal tr As IELTaxReturn) Implements IPluginHost.OnEntitySelectedChanged
    ''' <summary>
    ''' Does nothing, because the constructor hands the plugin to the host directly.
    ''' </summary>
    Public Sub FindPlugins(ByVal Path As String) Implements IPluginHost.FindPlugins
    End Sub
End Class
