Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports GarmeVel.PluginInterface3

' Windows Forms under Mono takes one thread: the test classes run one after the other.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A company file made from the schema scripts, opened the way the host opens it, with the plugin
''' loaded under the IEL host. Message boxes and report previews are answered Yes/OK or closed by a
''' timer, and their texts kept.
''' </summary>
Public Class W2cFile
    Implements IPluginHost, IDisposable

    ''' <summary>
    ''' Each fixture gets its own file in the temp folder through a fresh GUID, so tests never share
    ''' data. The first sqlite3 run creates the file, and Dispose deletes it.
    ''' </summary>
    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "w2ctest_" & Guid.NewGuid().ToString("N") & ".I11")
    ''' <summary>
    ''' Scalar opens this connection on first use, and it stays open until Dispose closes it.
    ''' </summary>
    Public ReadOnly Connection As OleDbConnection
    ''' <summary>
    ''' Built on the W2 form type over Connection; every form and routine under test is handed this
    ''' object.
    ''' </summary>
    Public ReadOnly TaxReturn As IELTaxReturn
    Public ReadOnly Plugin As New GarmeVel.PluginInterface3.Plugin
    Public ReadOnly Container As New Panel With {.Dock = DockStyle.Fill}
    Public ReadOnly Window As New Form With {.Width = 1000, .Height = 800}
    ''' <summary>
    ''' Holds the text of each message box the timer answers and the title of each report preview it
    ''' closes. Tests join these texts into their assertion messages so that a failure shows what
    ''' the program said.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Closed report previews are kept here so that a test can still read the report inside one
    ''' after the timer has closed it.
    ''' </summary>
    Public ReadOnly Previews As New List(Of Form)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, and only while a message loop runs. That
    ''' happens inside a modal dialog or during Application.DoEvents, which is when the program is
    ''' waiting on a box or a preview.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 100}

    ''' <summary>
    ''' The file is filled through sqlite3 before any object that reads it is built. The timer
    ''' starts last, once the window exists.
    ''' </summary>
    Public Sub New()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the output folder until it finds one with a GarmeVel subfolder. TrimEnd
        ' drops a trailing separator so that GetDirectoryName yields the parent; for example,
        ' "/r/tests/bin/" becomes "/r/tests/bin", which gives "/r/tests". If no folder has it,
        ' root ends as Nothing and Path.Combine throws.
        Do Until Directory.Exists(IO.Path.Combine(root, "GarmeVel"))
            root = IO.Path.GetDirectoryName(root.TrimEnd("/"c, "\"c))
        Loop
        ' The scripts run in sorted path order, one sqlite3 process each. A script that fails
        ' throws with sqlite3's error text.
        For Each script In Directory.GetFiles(IO.Path.Combine(root, "GarmeVel", "Schema"), "*.sql").OrderBy(Function(f) f)
            Sql(File.ReadAllText(script))
        Next
        ' The single company row gets EntityID 1, and every row the tests add later uses EntityID
        ' 1 so that it belongs to this company.
        Sql("INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, PostalAddress1, PostalCity, PostalState, PostalZipCode, PhoneNumber, TaxYear, MethodOfNotification, ContactPerson, ContactPhone, ContactEmail, PINSocSec, EmployerCode, PreparerCode, ResubIndicatorCorr, ResubWFIDCorr, PostalAddress2) VALUES (1, 'ACME INC', '660123456', 'PO BOX 1', 'SAN JUAN', 'PR', '00901', '7875551234', '2011', 1, 'ANA', '7875550000', 'ANA@ACME.PR', 'AB12CD34', 'R', 'L', 0, '', '');")
        Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path)
        TaxReturn = New IELTaxReturn(Connection, IELTaxReturn.SelectedFormTypeEnum.W2)
        ' Host is set before Initialize, so anything Initialize reads from the host is already in
        ' place.
        Plugin.Host = Me
        Plugin.Initialize()
        Window.Controls.Add(Container)
        ' The window is shown so that controls the tests put in Container are created and laid out
        ' as on screen.
        Window.Show()
        Answerer.Start()
    End Sub

    ''' <summary>Runs SQL on the file with the sqlite3 tool (test data only).</summary>
    Public Sub Sql(ByVal text As String)
        ' The file path goes quoted as sqlite3's only argument, and the SQL goes in through
        ' standard input. Only standard error is captured.
        Dim p As New Process With {.StartInfo = New ProcessStartInfo("sqlite3", """" & Path & """") With {
            .RedirectStandardInput = True, .RedirectStandardError = True, .UseShellExecute = False}}
        p.Start()
        p.StandardInput.Write(text)
        ' Closing input gives sqlite3 end of input so that it finishes. Reading standard error to
        ' the end before WaitForExit keeps a full error pipe from stalling the child process.
        p.StandardInput.Close()
        Dim err As String = p.StandardError.ReadToEnd()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception(err)
    End Sub

    ''' <summary>
    ''' Runs through the OleDb connection, not sqlite3. It gives the first column of the first row,
    ''' Nothing when there are no rows, and DBNull for a null value.
    ''' </summary>
    Public Function Scalar(ByVal sql As String) As Object
        If Connection.State <> ConnectionState.Open Then Connection.Open()
        Return New OleDbCommand(sql, Connection).ExecuteScalar()
    End Function

    ''' <summary>A correction of a filed W-2 of the given wages, wages corrected; returns its ID.</summary>
    Public Function AddW2c(ByVal ssn As String, ByVal last As String, ByVal wages As Decimal, ByVal wagesCorr As Decimal) As Integer
        ' The row links to EmployeeID 1 and F499R2W2ID 1 with WagesFlag set. Every original wage
        ' box gets wages, while WagesCorr and TotalWagesCorr get the corrected amount. WagesDiff
        ' is computed in SQL as corrected minus original, so 1000 and 1200 store 200.
        Sql(String.Format("INSERT INTO tblF499R2cW2c (EntityID, EmployeeID, F499R2W2ID, SocialSecurityNo, SocialSecurityNoCorr, FirstName, FirstNameCorr, MiddleName, MiddleNameCorr, LastMother, Address2Corr, LastFather, LastFatherCorr, LastMotherCorr, CompleteName, Address1Corr, CityCorr, StateCorr, ZipCodeCorr, ControlNumber, " &
            "Wages, WagesFlag, WagesCorr, WagesDiff, TotalWages, TotalWagesCorr, SocSecWages, SocSecWagesCorr, MedWagesTips, MedWagesTipsCorr, PayYearCorr, SignatureTitle, SignatureDate, ReasonsChange) VALUES " &
            "(1, 1, 1, '{0}', '{0}', 'JUAN', 'JUAN', '', '', 'RIVERA', '', '{1}', '{1}', 'RIVERA', 'JUAN {1} RIVERA', 'CALLE 1', 'SAN JUAN', 'PR', '00901', '000000001', {2}, 1, {3}, {3} - {2}, {2}, {3}, {2}, {2}, {2}, {2}, '2011', 'PRESIDENT', '01/15/2012', 'WAGES');", ssn, last, wages, wagesCorr))
        ' The largest ID is taken as the row just inserted.
        Return CInt(Scalar("SELECT MAX(F499R2cW2cID) FROM tblF499R2cW2c"))
    End Function

    ''' <summary>The filed 499R-3 and a control-number range for corrections, which e-filing needs.</summary>
    Public Sub AddR3AndRange()
        ' The range runs from 100 to 199 with ControlMax 100, so the first correction to be
        ' numbered gets 000000100.
        Sql("INSERT INTO tblF499R3 (EntityID, F499R3NumberStatements, F499R3OperStartingDate, F499R3Amended) VALUES (1, 1, '01/01/2011', 0);" &
            "INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('tblF499R2cW2c', '100', '199', '100', 1);")
    End Sub

    ''' <summary>
    ''' Calls a method by name, private ones included. An unknown name leaves GetMethod with Nothing
    ''' and fails on Invoke, and an exception inside the method comes out wrapped in
    ''' TargetInvocationException.
    ''' </summary>
    Public Shared Function Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>
    ''' Reads a field declared on the object's own type; private fields of base classes are not
    ''' found this way.
    ''' </summary>
    Public Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(target)
    End Function

    ''' <summary>Answers the open message box (Yes where offered, else OK) and closes report previews.</summary>
    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        ' Works on a copy of the list, because clicking a button or closing a form changes
        ' Application.OpenForms while the loop runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim folder = FolderDialogOf(f)
            ' A window that holds a folder dialog gets the temp folder and OK; setting
            ' DialogResult ends a modal form.
            If folder IsNot Nothing Then folder.SelectedPath = IO.Path.GetTempPath() : f.DialogResult = DialogResult.OK : Continue For
            If TypeOf f Is VALRENO.Utilities.ReportPreview Then Messages.Add(f.Text) : Previews.Add(f) : f.Close() : Continue For
            ' Only message boxes are answered. The test window and the plugin's own forms are left
            ' alone.
            If Not f.GetType().FullName.Contains("MessageBox") Then Continue For
            ' The message text is read from a private msgbox_text field when the box's type has
            ' one; otherwise the window title is used.
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            Dim buttons = AllControls(f).OfType(Of Button)().ToList()
            ' Yes wins over OK. A button counts by its DialogResult or by its caption with the
            ' mnemonic "&" removed, so "&Yes" matches. A box with neither button is simply closed.
            Dim b = If(buttons.FirstOrDefault(Function(x) x.DialogResult = DialogResult.Yes OrElse x.Text.Replace("&", "") = "Yes"), buttons.FirstOrDefault(Function(x) x.DialogResult = DialogResult.OK OrElse x.Text = "OK"))
            If b IsNot Nothing Then b.PerformClick() Else f.Close()
        Next
    End Sub

    ''' <summary>The folder dialog a dialog window belongs to (answered with the temp folder).</summary>
    Private Shared Function FolderDialogOf(ByVal f As Form) As FolderBrowserDialog
        ' Walks up the type chain with DeclaredOnly so that private fields of each base class are
        ' seen too. The first field that holds a FolderBrowserDialog is returned.
        Dim t As Type = f.GetType()
        Do While t IsNot Nothing
            For Each fi In t.GetFields(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
                If TypeOf fi.GetValue(f) Is FolderBrowserDialog Then Return CType(fi.GetValue(f), FolderBrowserDialog)
            Next
            t = t.BaseType
        Loop
        Return Nothing
    End Function

    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        ' Flattens the control tree depth first, each parent before its children.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer stops first so that no tick touches forms being disposed. The connection is
        ' closed before the delete so that the file is no longer held open.
        Answerer.Stop()
        Window.Dispose()
        Connection.Close()
        File.Delete(Path)
    End Sub

    ''' <summary>
    ''' Every tax return is given the same panel, which sits inside Window.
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
    ''' <summary>The host's: an error the plugin reports is a message box, kept in Messages.</summary>
    Public ReadOnly Property ErrorHandler As New VALRENO.Utilities.ErrorHandler Implements IPluginHost.ErrorHandler
    Public ReadOnly Property ApplicationDataPath As String Implements IPluginHost.ApplicationDataPath
        Get
            Return IO.Path.GetTempPath()
        End Get
    End Property
    ''' <summary>
    ''' Matches the TaxYear of the company row the constructor inserts.
    ''' </summary>
    Public ReadOnly Property CurrentTaxYear As String Implements IPluginHost.CurrentTaxYear
        Get
            Return "2011"
        End Get
    End Property
    ''' <summary>
    ''' Declared only to satisfy IPluginHost; this class never raises it.
    ''' </summary>
    Public Event OnEntitySelectedChanged(ByVal tr As IELTaxReturn) Implements IPluginHost.OnEntitySelectedChanged
    Public Sub FindPlugins(ByVal Path As String) Implements IPluginHost.FindPlugins
    End Sub
End Class
