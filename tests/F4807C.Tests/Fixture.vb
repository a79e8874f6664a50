Imports System.Data.OleDb
Imports System.IO
Imports GarmeVel
Imports GarmeVel.PluginInterface3

' Test classes run one at a time: Mono's libgdiplus crashes (SIGSEGV in GdipMeasureString) when two threads make forms at once.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A company file made from the schema scripts, opened the way the host opens it, with the plugin
''' loaded under the IEL host. Message boxes are answered Yes/OK by a timer and report previews
''' closed, their texts kept; an error the plugin reports through the host fails the test on Dispose.
''' </summary>
Public Class F4807CFile
    Implements IPluginHost, IDisposable

    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "f4807c_" & Guid.NewGuid().ToString("N") & ".I11")
    Public ReadOnly DataPath As String = IO.Path.Combine(IO.Path.GetTempPath(), "f4807c_" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Connection As OleDbConnection
    Public ReadOnly TaxReturn As IELTaxReturn
    Public ReadOnly Plugin As New GarmeVel.PluginInterface3.Plugin
    Public ReadOnly Withholder As New GarmeVel.PluginInterface.Plugin
    Public ReadOnly Container As New Panel With {.Dock = DockStyle.Fill}
    Public ReadOnly Window As New Form With {.Width = 1000, .Height = 800}
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answer where Yes/No is offered (Yes unless a test says otherwise).</summary>
    Public Answer As DialogResult = DialogResult.Yes
    Private ReadOnly Handler As New VALRENO.Utilities.ErrorHandler With {.Title = "F4807C test error"}
    Private WithEvents Answerer As New Timer With {.Interval = 100}

    Public Sub New(Optional ByVal formType As IELTaxReturn.SelectedFormTypeEnum = IELTaxReturn.SelectedFormTypeEnum.F4807C)
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(IO.Path.Combine(root, "GarmeVel"))
            root = IO.Path.GetDirectoryName(root.TrimEnd("/"c, "\"c))
        Loop
        For Each script In Directory.GetFiles(IO.Path.Combine(root, "GarmeVel", "Schema"), "*.sql").OrderBy(Function(f) f)
            Sql(File.ReadAllText(script))
        Next
        Sql("INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, ContactPerson, ContactPhone, ContactEmail, CompanyPIN) " &
            "VALUES (1, 'ACME INC', '660123456', 'PO BOX 1', '', 'SAN JUAN', 'PR', '00901', '7875551234', 2, '2011', 'ANA', '7875551234', 'a@b.pr', '1234');")
        Directory.CreateDirectory(DataPath)
        Connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path)
        TaxReturn = New IELTaxReturn(Connection, formType)
        Plugin.Host = Me
        Plugin.Initialize()
        Window.Controls.Add(Container)
        Window.Show()
        Answerer.Start()
    End Sub

    ''' <summary>Runs SQL on the file with the sqlite3 tool (test data only).</summary>
    Public Sub Sql(ByVal text As String)
        Dim p As New Process With {.StartInfo = New ProcessStartInfo("sqlite3", """" & Path & """") With {
            .RedirectStandardInput = True, .RedirectStandardError = True, .UseShellExecute = False}}
        p.Start()
        p.StandardInput.Write(text)
        p.StandardInput.Close()
        Dim err As String = p.StandardError.ReadToEnd()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception(err)
    End Sub

    Public Function Scalar(ByVal sql As String) As Object
        If Connection.State <> ConnectionState.Open Then Connection.Open()
        Return New OleDbCommand(sql, Connection).ExecuteScalar()
    End Function

    ''' <summary>A payee with a 480.7C: 1000 taxable, 200 withheld at 20%; returns the form's ID.</summary>
    Public Function AddForm(ByVal ssn As String, Optional ByVal name As String = "JUAN DEL PUEBLO", Optional ByVal filed As Integer = 0) As Integer
        Sql(String.Format("INSERT INTO tblPayees (EntityID, Name, SocialSecurityNo, PayeeAddress1, PayeeCity, PayeeState, PayeeZip) VALUES (1, '{1}', '{0}', 'CALLE LUNA 1', 'SAN JUAN', 'PR', '00901');" &
            "INSERT INTO tblF4807C (EntityID, PayeeID, optFormDist, optPlan, Paid1, Paid4, Paid13, DistributionCode, EFiled) VALUES (1, last_insert_rowid(), 1, 2, 1000, 200, 1000, 'A', {2});", ssn, name, filed))
        Return CInt(Scalar("SELECT MAX(F4807CID) FROM tblF4807C"))
    End Function

    ''' <summary>The withholding host's data file (HostExample's) with the plugin loaded under that host; its errors fail the test too.</summary>
    Public Function Withholding() As InformativeTaxReturn
        Dim host As New HostExample.WithholdingHost(DataPath)
        host.ErrorHandler.Title = Handler.Title
        Withholder.Host = host
        Withholder.Initialize()
        Withholding = HostExample.HostExample.OpenBlank(New InformativeTaxReturn(IO.Path.Combine(DataPath, "Withholding.dat")), HostExample.HostExample.WithholdingTables, "WithholdingHost.sql")
        Xunit.Assert.True(Withholder.CreateStructure(Withholding))
    End Function

    ''' <summary>Answers the open message box (Yes where offered, else OK) and closes report previews.</summary>
    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "ReportPreview" Then
                Messages.Add("Report: " & f.Text)
                f.Close()
            End If
            If Not f.GetType().FullName.Contains("MessageBox") Then Continue For
            Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Messages.Add(f.Text & ": " & CStr(f.GetType().GetField("msgbox_text", flags)?.GetValue(f)))
            Dim buttons = CType(If(f.GetType().GetField("msgbox_buttons", flags)?.GetValue(f), MessageBoxButtons.OK), MessageBoxButtons)
            f.DialogResult = If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, Answer, DialogResult.OK)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Stop()
        Window.Dispose()
        Connection.Close()
        File.Delete(Path)
        Directory.Delete(DataPath, True)
        Dim errors = Messages.Where(Function(m) m.StartsWith(Handler.Title)).ToList()
        If errors.Count > 0 Then Throw New Exception(String.Join(vbLf, errors))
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
    Public ReadOnly Property ErrorHandler As VALRENO.Utilities.ErrorHandler Implements IPluginHost.ErrorHandler
        Get
            Return Handler
        End Get
    End Property
    Public ReadOnly Property ApplicationDataPath As String Implements IPluginHost.ApplicationDataPath
        Get
            Return DataPath
        End Get
    End Property
    Public ReadOnly Property CurrentTaxYear As String Implements IPluginHost.CurrentTaxYear
        Get
            Return "2011"
        End Get
    End Property
    Public Sub FindPlugins(ByVal folder As String) Implements IPluginHost.FindPlugins
    End Sub
    Public Event OnEntitySelectedChanged(ByVal tr As IELTaxReturn) Implements IPluginHost.OnEntitySelectedChanged
End Class
