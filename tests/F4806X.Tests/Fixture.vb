Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports GarmeVel.PluginInterface3

''' <summary>
''' A company file made from the schema scripts, opened the way the host opens it, with the plugin
''' loaded under the IEL host. Message boxes are answered Yes/OK by a timer and their texts kept.
''' </summary>
Public Class F4806XFile
    Implements IPluginHost, IDisposable

    ''' <summary>
    ''' A fresh file name per fixture, made from a GUID in "N" format (32 hex digits, no dashes), so
    ''' fixtures never share a file. The schema scripts create it, and Dispose deletes it.
    ''' </summary>
    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "f4806xtest_" & Guid.NewGuid().ToString("N") & ".I11")
    Public ReadOnly Connection As OleDbConnection
    Public ReadOnly TaxReturn As IELTaxReturn
    Public ReadOnly Plugin As New GarmeVel.PluginInterface3.Plugin
    Public ReadOnly Container As New Panel With {.Dock = DockStyle.Fill}
    Public ReadOnly Window As New Form With {.Width = 900, .Height = 700}
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Reports As New List(Of DataSet)
    ''' <summary>The button the answerer presses where offered (Yes unless a test says otherwise).</summary>
    Public Answer As String = "Yes"
    Private ReadOnly Seen As New HashSet(Of Form)
    ''' <summary>
    ''' A WinForms timer ticks on the UI thread, so it only answers dialogs while a message loop is
    ''' pumping, such as a modal box's own loop or the DoEvents loops in WaitReport and the tests.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 100}

    ''' <summary>
    ''' The file is built and seeded through sqlite3 before the connection and tax return are
    ''' created. The connection is not opened here; Scalar opens it on first use.
    ''' </summary>
    Public Sub New(Optional ByVal formType As IELTaxReturn.SelectedFormTypeEnum = IELTaxReturn.SelectedFormTypeEnum.F4806A)
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test binary folder until a folder containing "GarmeVel" is found.
        ' TrimEnd drops the trailing separator, so GetDirectoryName yields the parent rather than
        ' the same folder.
        Do Until Directory.Exists(IO.Path.Combine(root, "GarmeVel"))
            root = IO.Path.GetDirectoryName(root.TrimEnd("/"c, "\"c))
        Loop
        ' Scripts run in path order, each in its own sqlite3 run, so a later script can use tables
        ' made by an earlier one.
        For Each script In Directory.GetFiles(IO.Path.Combine(root, "GarmeVel", "Schema"), "*.sql").OrderBy(Function(f) f)
            Sql(File.ReadAllText(script))
        Next
        ' Seeds entity 1, payee 1 and account 1. Add4806 and the tests refer to these IDs
        ' directly.
        Sql("INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, ContactPerson, ContactPhone, ContactEmail) " &
            "VALUES (1, 'ACME INC', '660123456', 'PO BOX 1', '', 'SAN JUAN', 'PR', '00901', '7875551234', 3, '2011', 'ANA PEREZ', '7875551234', 'ana@acme.pr');" &
            "INSERT INTO tblPayees (PayeeID, EntityID, Name, SocialSecurityNo, PayeeAddress1, PayeeCity, PayeeState, PayeeZip, TypeOfBusiness) VALUES (1, 1, 'JUAN DEL PUEBLO', '581234567', 'CALLE 1', 'PONCE', 'PR', '00716', 1);" &
            "INSERT INTO tblPayeesAccts (AcctID, PayeeID, AcctNumber) VALUES (1, 1, '12345');")
        Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path)
        TaxReturn = New IELTaxReturn(Connection, formType)
        ' The plugin reaches the fixture through the IPluginHost members below. TaxReturnContainer
        ' hands it Container, which is why tests find an opened editor at Container.Controls(0).
        Plugin.Host = Me
        Plugin.Initialize()
        Window.Controls.Add(Container)
        Window.Show()
        Answerer.Start()
    End Sub

    ''' <summary>The plugin's side panel, placed in the window as the host places it.</summary>
    Public Function Nav() As NavigationControl
        ' Each call adds the returned control to Window again. It is docked Left beside the Fill
        ' container, so layout checks see the host's arrangement.
        Dim c = CType(Plugin.RelatedControl(TaxReturn), NavigationControl)
        c.Dock = DockStyle.Left
        Window.Controls.Add(c)
        Return c
    End Function

    ''' <summary>Runs SQL on the file with the sqlite3 tool (test data only).</summary>
    Public Sub Sql(ByVal text As String)
        ' sqlite3 gets the quoted file path as its argument and reads the SQL from stdin. Closing
        ' stdin ends its input.
        Dim p As New Process With {.StartInfo = New ProcessStartInfo("sqlite3", """" & Path & """") With {
            .RedirectStandardInput = True, .RedirectStandardError = True, .UseShellExecute = False}}
        p.Start()
        p.StandardInput.Write(text)
        p.StandardInput.Close()
        ' Stderr is read to the end before WaitForExit, so a full error pipe cannot block the
        ' child while the test waits on it. A nonzero exit throws with sqlite3's error text.
        Dim err As String = p.StandardError.ReadToEnd()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception(err)
    End Sub

    ''' <summary>
    ''' The connection stays open after the first call until Dispose. ExecuteScalar returns the
    ''' first column of the first row, or Nothing when no row matches.
    ''' </summary>
    Public Function Scalar(ByVal sql As String) As Object
        If Connection.State <> ConnectionState.Open Then Connection.Open()
        Return New OleDbCommand(sql, Connection).ExecuteScalar()
    End Function

    ''' <summary>Stores one return of the type code ("2", "3", "5", "X") for payee 1: every PaidNN is paid, every WithNN with.</summary>
    Public Sub Add4806(ByVal type As String, ByVal paid As Decimal, ByVal withheld As Decimal, Optional ByVal control As String = "")
        ' For example, i = 1 gives "F4806Paid01, F4806With01" and i = 11 gives "F4806Paid11,
        ' F4806With11". vals lists the same pairs in the same order, so Add4806("3", 300, 30)
        ' supplies "300, 30" eleven times.
        Dim cols = Enumerable.Range(1, 11).Select(Function(i) String.Format("F4806Paid{0:00}, F4806With{0:00}", i))
        Dim vals = Enumerable.Range(1, 11).Select(Function(i) paid & ", " & withheld)
        ' The row is tied to entity 1, payee 1 and account 1 from the seed data.
        Sql(String.Format("INSERT INTO tblF4806X (EntityID, PayeeID, BanckAccountID, F4806XType, ControlNumber, {0}) VALUES (1, 1, 1, '{1}', '{2}', {3});", String.Join(", ", cols), type, control, String.Join(", ", vals)))
    End Sub

    ''' <summary>
    ''' GetMethod does not return private methods declared on a base type, so the search climbs
    ''' BaseType until some type declares the name. This reaches handlers such as SaveData wherever
    ''' they are declared.
    ''' </summary>
    Public Shared Function Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Dim t = target.GetType()
        Do While t.GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static) Is Nothing
            t = t.BaseType
        Loop
        Return t.GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static).Invoke(target, args)
    End Function

    Public Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim all = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        ' The name is tried as given, then with "_". VB stores a WithEvents member in a "_Name"
        ' field behind a property, so designer controls are found either way. When neither field
        ' exists, the property of that name is read. Only the runtime type itself is searched.
        Dim fi = If(target.GetType().GetField(name, all), target.GetType().GetField("_" & name, all))
        Return If(fi IsNot Nothing, fi.GetValue(target), target.GetType().GetProperty(name, all).GetValue(target))
    End Function

    ''' <summary>Answers the open message box (Yes where offered, else OK).</summary>
    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        ' ToList takes a snapshot because closing forms inside the loop changes OpenForms.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' Seen keeps each preview from being handled twice. The type name goes last in the
            ' message, where tests read it with Split(" ").Last(). The DataSource is kept for
            ' WaitReport.
            If f.GetType().Name = "ReportPreview" AndAlso f.Visible AndAlso Not Seen.Contains(f) Then
                Seen.Add(f)
                Dim rep = CType(f.GetType().GetProperty("Report").GetValue(f), CrystalDecisions.CrystalReports.Engine.ReportDocument)
                Messages.Add("Report: " & f.Text & " " & rep.GetType().Name)
                Reports.Add(rep.DataSource)
                f.Close()
            End If
            ' The message text comes from the box's private msgbox_text field when its type has
            ' one, otherwise from the caption.
            If Not f.GetType().FullName.Contains("MessageBox") Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            Dim buttons = AllControls(f).OfType(Of Button)().ToList()
            ' Mnemonic ampersands are stripped before matching, so "&Yes" matches Answer "Yes".
            ' Without a match the OK button is pressed, and without either the box is closed.
            Dim b = If(buttons.FirstOrDefault(Function(x) x.Text.Replace("&", "") = Answer), buttons.FirstOrDefault(Function(x) x.DialogResult = DialogResult.OK OrElse x.Text = "OK"))
            If b IsNot Nothing Then b.PerformClick() Else f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Depth-first, with each control listed before its children.
    ''' </summary>
    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>Lets the answerer see a report preview opened without waiting (up to 3 seconds).</summary>
    Public Function WaitReport(Optional ByVal count As Integer = 1) As DataSet
        ' count is 1-based: WaitReport(2) waits for a second preview and returns Reports(1).
        ' DoEvents lets timer ticks run. After 3 seconds it throws with every collected message.
        Dim until = Date.Now.AddSeconds(3)
        Do While Reports.Count < count AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        If Reports.Count < count Then Throw New Exception("No report: " & String.Join(" | ", Messages))
        Return Reports(count - 1)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer stops first so no tick runs during teardown. The connection is closed before
        ' the file is deleted, so the file is no longer in use.
        Answerer.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "ReportPreview").ToList()
            f.Close()
        Next
        Window.Dispose()
        Connection.Close()
        File.Delete(Path)
    End Sub

    Public ReadOnly Property TaxReturnContainer(ByVal tr As IELTaxReturn) As Panel Implements IPluginHost.TaxReturnContainer
        Get
            ' Every tax return gets the same panel.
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
    Public Sub FindPlugins(ByVal Path As String) Implements IPluginHost.FindPlugins
    End Sub
End Class
