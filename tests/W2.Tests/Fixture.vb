Imports System.Data.OleDb
Imports System.IO
Imports GarmeVel
Imports GarmeVel.PluginInterface3

''' <summary>
''' A company file made from the schema scripts, opened the way the host opens it, with the plugin
''' loaded under the IEL host. Message boxes are answered Yes/OK and report previews closed by a timer,
''' their texts kept; an
''' error the plugin reports through the host fails the test when the file is disposed.
''' </summary>
Public Class W2File
    Implements IPluginHost, IDisposable

    ''' <summary>
    ''' Each fixture gets its own new file name under the temp folder, so no two tests share data,
    ''' and Dispose deletes the file.
    ''' </summary>
    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "w2test_" & Guid.NewGuid().ToString("N") & ".I11")
    Public ReadOnly Connection As OleDbConnection
    Public ReadOnly TaxReturn As IELTaxReturn
    Public ReadOnly Plugin As New GarmeVel.PluginInterface3.Plugin
    Public ReadOnly Container As New Panel With {.Dock = DockStyle.Fill}
    Public ReadOnly Window As New Form With {.Width = 1000, .Height = 800}
    ''' <summary>
    ''' Gets one entry per report preview ("Report: " and its title) and one per message box
    ''' (caption, ": ", text), in the order the timer meets them. Tests search it, and Dispose reads
    ''' it for errors.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Its Title is the marker: Dispose treats any message whose box caption starts with it as an
    ''' error reported through ErrorHandler.
    ''' </summary>
    Private ReadOnly Handler As New VALRENO.Utilities.ErrorHandler With {.Title = "W2 test error"}
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, so it keeps firing while a modal box runs its
    ''' own message loop and can answer that box.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 100}

    Public Sub New()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        ' Climbs from the output folder through its parents until one holds the folder with the
        ' Schema scripts. If none does, GetDirectoryName ends at Nothing and Path.Combine throws,
        ' which fails the constructor.
        Do Until Directory.Exists(IO.Path.Combine(root, "GarmeVel"))
            root = IO.Path.GetDirectoryName(root.TrimEnd("/"c, "\"c))
        Loop
        ' Scripts run sorted by path, so a script may use tables made by one earlier in that
        ' order. A script that fails throws from Sql.
        For Each script In Directory.GetFiles(IO.Path.Combine(root, "GarmeVel", "Schema"), "*.sql").OrderBy(Function(f) f)
            Sql(File.ReadAllText(script))
        Next
        ' Seeds entity 1, the entity that every helper and test below writes its rows under.
        Sql("INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, PostalAddress1, PostalAddress2, PostalCity, PostalState, PostalZipCode, PhoneNumber, PINSocSec, SpecialistNumber, AccessCode, ContactPerson, ContactPhone, ContactEmail, EmployerCode, PreparerCode, OperClosingDate, ResubWFID, TaxYear) " &
            "VALUES (1, 'ACME INC', '660123456', 'PO BOX 1', '', 'SAN JUAN', 'PR', '00901', '7875551234', '12345678', '', '', 'ANA', '7875551234', 'a@b.pr', '', '', '', '', '2011');")
        ' The connection is left closed here; Scalar opens it on first use.
        Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path)
        TaxReturn = New IELTaxReturn(Connection, IELTaxReturn.SelectedFormTypeEnum.W2)
        ' The host is assigned before Initialize so the plugin already has it while it starts.
        Plugin.Host = Me
        Plugin.Initialize()
        Window.Controls.Add(Container)
        ' The window is shown so that controls placed in Container later are created and their
        ' bindings work.
        Window.Show()
        Answerer.Start()
    End Sub

    ''' <summary>Runs SQL on the file with the sqlite3 tool (test data only).</summary>
    Public Sub Sql(ByVal text As String)
        ' Runs the sqlite3 command-line tool on the file, with the path quoted. The text goes in
        ' through standard input, so several statements separated by semicolons run in one
        ' session.
        Dim p As New Process With {.StartInfo = New ProcessStartInfo("sqlite3", """" & Path & """") With {
            .RedirectStandardInput = True, .RedirectStandardError = True, .UseShellExecute = False}}
        p.Start()
        p.StandardInput.Write(text)
        p.StandardInput.Close()
        ' Standard error is read to the end before WaitForExit, so a full error pipe cannot stall
        ' the tool.
        Dim err As String = p.StandardError.ReadToEnd()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception(err)
    End Sub

    Public Function Scalar(ByVal sql As String) As Object
        If Connection.State <> ConnectionState.Open Then Connection.Open()
        Return New OleDbCommand(sql, Connection).ExecuteScalar()
    End Function

    ''' <summary>An employee with a W-2 of the given wages; returns the W-2's ID.</summary>
    Public Function AddW2(ByVal ssn As String, ByVal last As String, ByVal wages As Decimal) As Integer
        ' Both inserts run in one sqlite3 session, so last_insert_rowid() links the W-2 to the
        ' employee just added. The wages go into the wages, Social Security and Medicare boxes
        ' alike.
        Sql(String.Format("INSERT INTO tblEmployees (EntityID, SocialSecurityNo, FirstName, LastFather, LastMother, Address1, City, State, ZipCode, IsActive) VALUES (1, '{0}', 'JUAN', '{1}', 'RIVERA', 'CALLE 1', 'SAN JUAN', 'PR', '00901', 1);" &
            "INSERT INTO tblF499R2W2 (EntityID, F499R2W2EmployeeID, F499R2W2ControlNumber, F499R2W2Wages, F499R2W2SocSecWages, F499R2W2MedWagesTips) VALUES (1, last_insert_rowid(), '', {2}, {2}, {2});", ssn, last, wages))
        ' Each call adds one W-2, so the highest ID is the one just inserted.
        Return CInt(Scalar("SELECT MAX(F499R2W2ID) FROM tblF499R2W2"))
    End Function

    ''' <summary>Answers the open message box: Yes where offered, else OK.</summary>
    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        ' The open forms are copied to a list first, since closing one changes
        ' Application.OpenForms during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "ReportPreview" Then
                Messages.Add("Report: " & f.Text)
                f.Close()
            End If
            ' Only forms whose type name contains MessageBox are answered. Their text and buttons
            ' are read from non-public fields; when a field is absent, the text is empty and the
            ' buttons count as OK.
            If Not f.GetType().FullName.Contains("MessageBox") Then Continue For
            Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Messages.Add(f.Text & ": " & CStr(f.GetType().GetField("msgbox_text", flags)?.GetValue(f)))
            Dim buttons = CType(If(f.GetType().GetField("msgbox_buttons", flags)?.GetValue(f), MessageBoxButtons.OK), MessageBoxButtons)
            ' Setting DialogResult on a modal form closes it and returns that result to the code
            ' that showed it.
            f.DialogResult = If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK)
        Next
    End Sub


    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is stopped and everything is released and deleted before any error is thrown,
        ' so a failing test still leaves no file behind.
        Answerer.Stop()
        Window.Dispose()
        Connection.Close()
        File.Delete(Path)
        ' For example, a box captioned with the handler title adds an entry beginning "W2 test
        ' error", and that entry fails the test here.
        Dim errors = Messages.Where(Function(m) m.StartsWith(Handler.Title)).ToList()
        If errors.Count > 0 Then Throw New Exception(String.Join(vbLf, errors))
    End Sub

    ''' <summary>
    ''' Every tax return gets the same Container, which is where Nav and the tests look for the
    ''' plugin's controls.
    ''' </summary>
    Public ReadOnly Property TaxReturnContainer(ByVal tr As IELTaxReturn) As Panel Implements IPluginHost.TaxReturnContainer
        Get
            Return Container
        End Get
    End Property
    ''' <summary>
    ''' This is the test output folder; PrintsTheBlankFormFromTheHostsTemplates puts its Templates
    ''' folder here.
    ''' </summary>
    Public ReadOnly Property ApplicationPath As String Implements IPluginHost.ApplicationPath
        Get
            Return AppDomain.CurrentDomain.BaseDirectory
        End Get
    End Property
    Public ReadOnly Property ErrorHandler As VALRENO.Utilities.ErrorHandler Implements IPluginHost.ErrorHandler
        Get
            Return Handler
        End Get
    End Property
    Public ReadOnly Property ApplicationDataPath As String Implements IPluginHost.ApplicationDataPath
        Get
            Return IO.Path.GetTempPath()
        End Get
    End Property
    ''' <summary>
    ''' Matches the tax year seeded into tblBasicInfo.
    ''' </summary>
    Public ReadOnly Property CurrentTaxYear As String Implements IPluginHost.CurrentTaxYear
        Get
            Return "2011"
        End Get
    End Property
    ''' <summary>
    ''' There is nothing to search, because the plugin is created and given the host directly.
    ''' </summary>
    Public Sub FindPlugins(ByVal path As String) Implements IPluginHost.FindPlugins
    End Sub
    Public Event OnEntitySelectedChanged(ByVal tr As IELTaxReturn) Implements IPluginHost.OnEntitySelectedChanged
End Class
