Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports Xunit

' Windows Forms under Mono takes one thread: the test classes run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The menu's filings through its own buttons, with the plugins FindPlugins loads from the build's
''' folder and the WSIEL stand-in started in-process. Message boxes are answered Yes/OK, the folder
''' dialog with a temporary folder, report previews closed; all kept in Seen.
''' </summary>
Public Class EFilingTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder under the temp path, named with a GUID so runs do not
    ''' share files.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "EFilingTests_" & Guid.NewGuid.ToString("N"))
    Private ReadOnly Server As WSIELStandIn.StandInServer
    Private ReadOnly Seen As New List(Of String)
    ''' <summary>
    ''' Polls every 100 ms for message boxes, folder dialogs and report previews; the tick handler
    ''' answers them.
    ''' </summary>
    Private WithEvents Answerer As New Timer With {.Interval = 100}

    ''' <summary>
    ''' Points the module-wide data path, language, error handler and plugin services at this test's
    ''' folder before any menu is built.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Folder)
        modUtilities.DefaultDataPath = Folder
        modUtilities.AppInfo.DataPath = Folder
        modUtilities.AppInfo.Language = modUtilities.SpaLang
        modUtilities.MyErrorHandler = New VALRENO.Utilities.ErrorHandler
        modUtilities.PS = New GarmeVel.Host.PluginServices
        ' Plugins are searched for two folders above the test's base directory.
        modUtilities.PS.FindPlugins(Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..")))
        Server = New WSIELStandIn.StandInServer(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WSIELStandIn.employers.xml"), Folder)
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Server.Start(port)
        GarmeVel.My.MySettings.Default("W2INF2011_WSIEL_2010_WSIEL_2010") = "http://127.0.0.1:" & port & "/WSIEL_2011.asmx"

        Dim info As New dsEntityInfo.tblBasicInfoDataTable
        Dim row As dsEntityInfo.tblBasicInfoRow = info.NewtblBasicInfoRow
        With row
            .EntityID = 1 : .CompanyName = "EMPRESAS EJEMPLO INC" : .CompanyIDNumber = "660000001" : .AccessCode = "12345" : .FormType = 1
            .CompanyPostalAddress1 = "PO BOX 1" : .CompanyPostalCity = "SAN JUAN" : .CompanyPostalState = "PR" : .CompanyPostalZip = "00901"
        End With
        info.AddtblBasicInfoRow(row)
        ' SaveNewCompany must succeed before the UPDATE below has a company row to fill in.
        Assert.True(modFileStructure.SaveNewCompany(info))
        modUtilities.AppInfo.FormType = 1
        ' Fills the contact, PIN and code columns that the filings read and the new company row
        ' lacks.
        Sql("UPDATE tblBasicInfo SET PhysicalAddress1='CALLE UNO 123', PhoneNumber='7875551234', MethodOfNotification=1, ContactPerson='ANA', ContactPhone='7875550000', ContactEmail='ANA@EJEMPLO.PR', PINSocSec='AB12CD34', EmployerCode='R', PreparerCode='L', ResubIndicatorCorr=0, ResubWFIDCorr='', PostalAddress2=''")
        ' The timer starts only after setup, so it answers nothing during construction.
        Answerer.Start()
    End Sub

    Private Sub Sql(ByVal text As String)
        modUtilities.ExecuteSQLStatement(text)
    End Sub

    Private Function Scalar(ByVal text As String) As Object
        ' The command needs an open connection, so the shared connection is opened when it is not
        ' already.
        If modUtilities.Conn.State <> ConnectionState.Open Then modUtilities.Conn.Open()
        Return New OleDb.OleDbCommand(text, modUtilities.Conn).ExecuteScalar()
    End Function

    ''' <summary>A W-2c of a filed W-2 (and the filed 499R-3 it needs), as plugin 008's editor stores it.</summary>
    Private Sub AddW2c()
        ' The filed 499R-3 that the W-2c needs.
        Sql("INSERT INTO tblF499R3 (EntityID, F499R3NumberStatements, F499R3OperStartingDate, F499R3Amended) VALUES (1, 1, '01/01/2011', 0)")
        Sql("INSERT INTO tblF499R2cW2c (EntityID, EmployeeID, F499R2W2ID, SocialSecurityNo, SocialSecurityNoCorr, FirstName, FirstNameCorr, MiddleName, MiddleNameCorr, LastMother, Address2Corr, LastFather, LastFatherCorr, LastMotherCorr, CompleteName, Address1Corr, CityCorr, StateCorr, ZipCodeCorr, ControlNumber, " &
            "Wages, WagesFlag, WagesCorr, WagesDiff, TotalWages, TotalWagesCorr, SocSecWages, SocSecWagesCorr, MedWagesTips, MedWagesTipsCorr, PayYearCorr, SignatureTitle, SignatureDate, ReasonsChange) VALUES " &
            "(1, 1, 1, '581234567', '581234567', 'JUAN', 'JUAN', '', '', 'RIVERA', '', 'TORRES', 'TORRES', 'RIVERA', 'JUAN TORRES RIVERA', 'CALLE 1', 'SAN JUAN', 'PR', '00901', '000000001', 1000, 1, 1200, 200, 1000, 1200, 1000, 1000, 1000, 1000, '2011', 'PRESIDENT', '01/15/2012', 'WAGES')")
    End Sub

    <Fact>
    Public Sub W2cTextFileHoldsThePluginsTextAndMarksTheFormsFiled()
        Assert.True(modUtilities.PS.W2c.IsAvailable, "plugin 008 (W-2c) must be in the build's folder")
        AddW2c()
        Sql("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('tblF499R2cW2c', '100', '199', '100', 1)")
        Using menu As New frmMainMenu
            menu.Show()
            menu.btnEFW2cDisc.PerformClick()
            ' If the report file is missing, every message and report line seen so far is joined
            ' into the failure text.
            Assert.True(File.Exists(Path.Combine(Folder, "W2cREPORT.txt")), String.Join("|", Seen))
            Dim lines = File.ReadAllLines(Path.Combine(Folder, "W2cREPORT.txt"))
            ' The report must start with an SU record and contain at least one E0 record.
            Assert.Equal("SU", lines(0).Substring(0, 2))
            Assert.Contains(lines, Function(l) l.StartsWith("E0"))
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM tblF499R2cW2c WHERE EFiled = 0")))
            ' The menu's W-2c e-filed count shows the one marked form.
            Assert.Equal("1", menu.lblW2CEF.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InternetFilingStoresTheConfirmationAndPrintsTheSheet()
        Assert.True(modUtilities.PS.W2c.IsAvailable, "plugin 008 (W-2c) must be in the build's folder")
        AddW2c()
        Using menu As New frmMainMenu
            menu.Show()
            ' No control numbers in the file: the repair asks the stand-in for them first.
            menu.btnEFW2cInternet.PerformClick()
            Assert.True(2L = CLng(Scalar("SELECT COUNT(*) FROM tblControlNumbers")), String.Join("|", Seen))
            Assert.Equal("OK", Scalar("SELECT ConfirmationStatus FROM tblEFConfirmation"))
            Assert.Matches("^\d{7}$", CStr(Scalar("SELECT ConfirmationNumber FROM tblEFConfirmation")))
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM tblF499R2cW2c WHERE EFiled = 0")))
            ' The sheet lists the confirmation for the company.
            Dim until = Now.AddSeconds(5)
            ' DoEvents is pumped for up to five seconds so the timer can tick and capture the
            ' confirmation report.
            Do While Not Seen.Contains("rptEFConfirmation_SPA") AndAlso Now < until
                Application.DoEvents()
            Loop
            ' Keeps the captured lines from the report's name onward, so the asserts see only that
            ' report.
            Dim sheet = Seen.SkipWhile(Function(l) l <> "rptEFConfirmation_SPA").ToList()
            Assert.Contains("  CompanyNo = 660000001", sheet)
            Assert.Contains("    ConfirmationNumber: " & CStr(Scalar("SELECT ConfirmationNumber FROM tblEFConfirmation")), sheet)
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is frmEFStatus)
        End Using
    End Sub

    ''' <summary>The W-2 plugin's validation fails on this file (its query holds hidden column names): both filings cancel, nothing is marked, the status window closes.</summary>
    <Fact>
    Public Sub W2FilingsCancelWhenThePluginFails()
        Assert.True(modUtilities.PS.W2.IsAvailable)
        Sql("INSERT INTO tblF499R2W2 (EntityID, F499R2W2EmployeeID, EFiled) VALUES (1, 1, False)")
        Using menu As New frmMainMenu
            menu.Show()
            menu.btnEFSSA.PerformClick()
            menu.btnEFW2Internet.PerformClick()
            Assert.False(File.Exists(Path.Combine(Folder, "W2REPORT.txt")))
            ' Both filings must have shown a message containing "cancelada", one each.
            Assert.Equal(2, Seen.Where(Function(s) s.Contains("cancelada")).Count)
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM tblF499R2W2 WHERE EFiled = 1")))
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM tblEFConfirmation")))
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is frmEFStatus)
        End Using
    End Sub

    <Fact>
    Public Sub The480FilesGetControlNumbersFirst()
        ' The form type is set both in the file and in the module's AppInfo.
        Sql("UPDATE tblBasicInfo SET FormType=2") : modUtilities.AppInfo.FormType = 2
        Using screen As New frmSelect480EF
            screen.chk4807D.Checked = True
            screen.CreateFiles(Folder)
        End Using
        ' Creating the 480 files must leave six ranges whose form names start with 480.
        Assert.True(6L = CLng(Scalar("SELECT COUNT(*) FROM tblControlNumbers WHERE ControlForm LIKE '480.%'")), String.Join("|", Seen))
    End Sub

    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        ' The open forms are copied to a list first, because closing a form changes
        ' Application.OpenForms during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf f Is VALRENO.Utilities.ReportPreview Then
                ' A report preview's lines are kept in Seen and the preview is closed; nothing
                ' else is checked on it.
                Seen.AddRange(DirectCast(f, VALRENO.Utilities.ReportPreview).Report.RenderLines()) : f.Close() : Continue For
            End If
            For Each fi In f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                ' Any form holding a FolderBrowserDialog field gets the test folder as its path
                ' and closes with OK.
                If TypeOf fi.GetValue(f) Is FolderBrowserDialog Then CType(fi.GetValue(f), FolderBrowserDialog).SelectedPath = Folder : f.DialogResult = DialogResult.OK
            Next
            If Not f.GetType().FullName.Contains("MessageBox") Then Continue For
            ' The box's text is read from its non-public msgbox_text field; the null-conditional
            ' call leaves Nothing when the field is absent.
            Seen.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f)))
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            ' Yes is preferred, with the ampersand of its access key removed, then OK. A box with
            ' neither is simply closed.
            Dim b = If(buttons.FirstOrDefault(Function(x) x.Text.Replace("&", "") = "Yes"), buttons.FirstOrDefault(Function(x) x.Text = "OK"))
            If b IsNot Nothing Then b.PerformClick() Else f.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Stop()
        Server.Stop()
        modUtilities.CloseConnection()
    End Sub

End Class
