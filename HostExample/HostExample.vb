' An example of the maker's two other hosts, doing their part and no more: the withholding host
' (PluginInterface: WithholdingReturn, or InformativeReturn on a PayrollTaxReturn) and the annual host
' (PluginInterface2: AnnualReturn). It creates one blank data file per host, then for each entry class
' of the plugins given hands the plugin a host and the return, and calls its lifecycle members. The
' plugins share their host's data file, as in those hosts, so a plugin's transfer reads what an earlier
' plugin on the command line created (480.30's reads 480.6X's returns). With --show, the panel of the
' entry class named (PluginInterface.Plugin or PluginInterface2.Plugin) is shown in a window, where its
' menus' jobs are run, until the window is closed.
'   mono HostExample.exe [--show <entry class>] <plugin .dll> [<plugin .dll> ...] [folder for the data files]
Public Module HostExample

    Public Const TaxYear As String = "2011"

    Private ReadOnly Opened As New Dictionary(Of String, PayrollTaxReturn)

    ''' <summary>The entry class whose panel is shown (--show), or Nothing.</summary>
    Private ShowEntry As String

    Sub Main(ByVal args() As String)
        If args.Length > 1 AndAlso args(0) = "--show" Then ShowEntry = args(1)
        Dim folder As String = If(Directory.Exists(args.Last()), args.Last(), Path.GetTempPath())
        For Each plugin As String In args.Where(Function(a) a.EndsWith(".dll", StringComparison.OrdinalIgnoreCase))
            Dim found As Boolean = False
            For Each entry As Type In Reflection.Assembly.LoadFrom(plugin).GetExportedTypes()
                If entry.IsAbstract Then Continue For
                Dim instance As Object = Nothing
                If GetType(WithholdingReturn).IsAssignableFrom(entry) OrElse GetType(InformativeReturn).IsAssignableFrom(entry) OrElse GetType(AnnualReturn).IsAssignableFrom(entry) Then
                    instance = Activator.CreateInstance(entry)
                    found = True
                End If
                If TypeOf instance Is WithholdingReturn Then RunWithholding(instance, folder)
                If TypeOf instance Is InformativeReturn Then RunInformative(instance, folder)
                If TypeOf instance Is AnnualReturn Then RunAnnual(instance, folder)
            Next
            If Not found Then Console.WriteLine("{0}: no entry class for these hosts", Path.GetFileName(plugin))
        Next
        For Each taxReturn As PayrollTaxReturn In Opened.Values
            taxReturn.CloseConnection()
        Next
    End Sub

    ''' <summary>
    ''' The payroll and annual hosts' own tables (employees, payrolls, control number ranges, sort settings, the specialist
    ''' chosen for printed returns), which the plugins' transfers and prints read, and the saved queries the W-2c e-file
    ''' and the 499R-3's transfer from W-2 read. Their shapes are those of the program's schema scripts (Schema\*.sql next
    ''' to this program).
    ''' </summary>
    Public ReadOnly HostTables() As String = {"tblBasicInfo", "tblEmployees", "tblPayrollGroups", "tblPayrollSettings", "tblPayroll", "tblPayrollDetail", "tblImportLog", "tblControlNumbers", "tblSortSettings", "tblSelectedSpecialist", "qryElectronicFiling_W2c", "qrySummary_F499R3", "tblSum499W2"}

    ''' <summary>
    ''' The withholding host's own company information, payees, import log, specialist chosen for printed returns and saved
    ''' queries by form line, from the schema scripts; its company row and payments ledger, which they and the 480.6X saved
    ''' queries read, are WithholdingHost.sql next to this program.
    ''' </summary>
    Public ReadOnly WithholdingTables() As String = {"tblBasicInfo", "tblPayees", "tblPayeesAccts", "tblImportLog", "tblSelectedSpecialist", "qryF4806B_Detail_Part1", "qryF4806B_Detail_Part2", "qryF4806C_Detail_Part1", "qryF4806C_Detail_Part2"}

    ''' <summary>
    ''' Creates a data file for the return (replacing one left from an earlier run) holding only the host's
    ''' own tables and saved queries with the schema scripts' rows for them, then the host's own script (the
    ''' scripts are SQLite SQL, run on the file as such), and opens it.
    ''' </summary>
    Public Function OpenBlank(Of T As PayrollTaxReturn)(ByVal taxReturn As T, Optional ByVal objects() As String = Nothing, Optional ByVal ownScript As String = Nothing) As T
        If File.Exists(taxReturn.FilePath) Then File.Delete(taxReturn.FilePath)
        Dim manager As New VALRENO.Utilities.MdbManagement
        If Not manager.CreateMDBFile(taxReturn.ConnectionString) Then Throw New IOException("Cannot create " & taxReturn.FilePath)
        Dim wanted As New List(Of String)(If(objects, HostTables))
        Dim created As New List(Of String)
        Dim own As String = If(ownScript Is Nothing, Nothing, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ownScript))
        Dim scripts As New List(Of String)(Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema"), "*.sql").OrderBy(Function(f) f, StringComparer.Ordinal))
        If own IsNot Nothing Then scripts.Add(own)
        Dim sqlite As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & taxReturn.FilePath)
        sqlite.Open()
        For Each script As String In scripts
            Dim text As String = String.Join(vbLf, File.ReadAllLines(script).Where(Function(l) Not l.TrimStart().StartsWith("--")))
            For Each statement As String In Regex.Split(text, ";(?!\s*END\b)")
                Dim table As Match = Regex.Match(statement, "^\s*(CREATE\s+(TABLE|VIEW|TRIGGER)\s+(IF\s+NOT\s+EXISTS\s+)?|INSERT\s+INTO\s+)(\w+)", RegexOptions.IgnoreCase)
                Dim name As String = table.Groups(4).Value
                If table.Success AndAlso (script = own OrElse If(table.Groups(2).Success, wanted, created).Contains(name)) Then
                    Using command As New Mono.Data.Sqlite.SqliteCommand(statement, sqlite)
                        command.ExecuteNonQuery()
                    End Using
                    If wanted.Remove(name) Then created.Add(name)
                End If
            Next
        Next
        sqlite.Close()
        taxReturn.EntityID = 1
        If Not taxReturn.OpenConnection() Then Throw taxReturn.ReturnedExeption
        Return taxReturn
    End Function

    ''' <summary>The host's data file for this run: created blank on first use, then shared by the plugins.</summary>
    Private Function DataFile(Of T As PayrollTaxReturn)(ByVal folder As String, ByVal host As String, ByVal create As Func(Of String, T), Optional ByVal objects() As String = Nothing, Optional ByVal ownScript As String = Nothing) As T
        If Not Opened.ContainsKey(host) Then Opened(host) = OpenBlank(create(Path.Combine(folder, host & ".dat")), objects, ownScript)
        Return DirectCast(Opened(host), T)
    End Function

    ''' <summary>Calls one member and shows what it gives, or what it threw (the run goes on with the next).</summary>
    Private Sub Show(ByVal member As String, ByVal value As Func(Of Object))
        Dim result As Object
        Try
            result = value()
        Catch ex As Exception
            result = "threw " & ex.GetType().Name & ": " & ex.Message
        End Try
        Console.WriteLine("  {0,-28} {1}", member, result)
    End Sub

    ''' <summary>
    ''' For the entry class asked for with --show: a window holding the plugin's panel and, beside it, the
    ''' host's return container, where the plugin places its editors (as the program's return container
    ''' does), run until the user closes it. Gives the panel's type.
    ''' </summary>
    Private Function ShowPanel(ByVal entry As Object, ByVal related As Control, ByVal container As Panel) As String
        If ShowEntry IsNot Nothing AndAlso entry.GetType().FullName.EndsWith(ShowEntry) Then
            Dim split As New SplitContainer With {.Dock = DockStyle.Fill, .FixedPanel = FixedPanel.Panel1}
            related.Dock = DockStyle.Fill
            container.Dock = DockStyle.Fill
            split.Panel1.Controls.Add(related)
            split.Panel2.Controls.Add(container)
            Dim window As New Form With {.Text = entry.Name & " - " & entry.Description, .Size = New Size(1240, 900), .StartPosition = FormStartPosition.Manual}
            window.Controls.Add(split)
            split.SplitterDistance = 300
            Application.Run(window)
        End If
        Return related.GetType().FullName
    End Function

    Public Sub RunWithholding(ByVal plugin As WithholdingReturn, ByVal folder As String)
        Dim taxReturn As InformativeTaxReturn = DataFile(folder, "Withholding", Function(f) New InformativeTaxReturn(f), WithholdingTables, "WithholdingHost.sql")
        plugin.Host = New WithholdingHost(folder)
        plugin.Initialize()
        Console.WriteLine("{0} through WithholdingReturn, data file {1}", plugin.GetType().FullName, taxReturn.FilePath)
        Show("Name / Version", Function() plugin.Name & " " & plugin.Version)
        Show("Description", Function() plugin.Description)
        Show("ReturnGroup / ReturnType", Function() plugin.ReturnGroup & " / " & plugin.ReturnType.ToString())
        Show("ActivationCode", Function() plugin.ActivationCode)
        Show("NextExpirationDate", Function() plugin.NextExpirationDate)
        Show("RemainingDays", Function() plugin.RemainingDays)
        Show("CreateStructure", Function() plugin.CreateStructure(taxReturn))
        Show("FileConsistency", Function() plugin.FileConsistency(taxReturn))
        Show("IsEmpty", Function() plugin.IsEmpty(taxReturn))
        Show("TransferFromReturn", Function() plugin.TransferFromReturn)
        Show("TransferInformationToReturn", Function() plugin.TransferInformationToReturn(taxReturn, "01/01/" & TaxYear, "12/31/" & TaxYear))
        Show("RelatedControl", Function() ShowPanel(plugin, plugin.RelatedControl(taxReturn), plugin.Host.TaxReturnContainer(taxReturn)))
        plugin.Dispose()
    End Sub

    Public Sub RunInformative(ByVal plugin As InformativeReturn, ByVal folder As String)
        Dim taxReturn As PayrollTaxReturn = DataFile(folder, "Payroll", Function(f) New PayrollTaxReturn(f), ownScript:="PayrollHost.sql")
        plugin.Host = New WithholdingHost(folder)
        plugin.Initialize()
        Console.WriteLine("{0} through InformativeReturn, data file {1}", plugin.GetType().FullName, taxReturn.FilePath)
        Show("Name / Version", Function() plugin.Name & " " & plugin.Version)
        Show("Description", Function() plugin.Description)
        Show("ReturnGroup / ReturnType", Function() plugin.ReturnGroup & " / " & plugin.ReturnType.ToString())
        Show("ActivationCode", Function() plugin.ActivationCode)
        Show("NextExpirationDate", Function() plugin.NextExpirationDate)
        Show("RemainingDays", Function() plugin.RemainingDays)
        Show("CreateStructure", Function() plugin.CreateStructure(taxReturn))
        Show("FileConsistency", Function() plugin.FileConsistency(taxReturn))
        Show("IsEmpty", Function() plugin.IsEmpty(taxReturn))
        Dim previous As PayrollTaxReturn = DataFile(folder, "Payroll" & (CInt(TaxYear) - 1), Function(f) New PayrollTaxReturn(f))
        Show("ConvertFromPreviousYear", Function() plugin.ConvertFromPreviousYear(taxReturn, previous.FileConnection, New VALRENO.Utilities.ProgressBar("Converting", 0, 100, 1)))
        Show("TransferFromReturn", Function() plugin.TransferFromReturn)
        Show("TransferInformationToReturn", Function() plugin.TransferInformationToReturn(taxReturn, "01/01/" & TaxYear, "12/31/" & TaxYear))
        Show("RelatedControl", Function() ShowPanel(plugin, plugin.RelatedControl(taxReturn), plugin.Host.TaxReturnContainer(taxReturn)))
        plugin.Dispose()
    End Sub

    Public Sub RunAnnual(ByVal plugin As AnnualReturn, ByVal folder As String)
        Dim taxReturn As AnnualTaxReturn = DataFile(folder, "Annual", Function(f) New AnnualTaxReturn(f), ownScript:="PayrollHost.sql")
        plugin.Host = New AnnualHost(folder)
        plugin.Initialize(True)
        Console.WriteLine("{0} through AnnualReturn, data file {1}", plugin.GetType().FullName, taxReturn.FilePath)
        Show("Name / Version", Function() plugin.Name & " " & plugin.Version)
        Show("Description", Function() plugin.Description)
        Show("ReturnGroup / ReturnType", Function() plugin.ReturnGroup & " / " & plugin.ReturnType.ToString())
        Show("ActivationCode", Function() plugin.ActivationCode)
        Show("CreateStructure", Function() plugin.CreateStructure(taxReturn))
        Show("FileConsistency", Function() plugin.FileConsistency(taxReturn))
        Show("IsEmpty", Function() plugin.IsEmpty(taxReturn))
        Show("RelatedControl", Function() ShowPanel(plugin, plugin.RelatedControl(taxReturn), plugin.Host.TaxReturnContainer(taxReturn)))
        plugin.Dispose()
    End Sub

End Module

''' <summary>The withholding host's services: one panel for the open return, its folders and tax year.</summary>
Public Class WithholdingHost
    Implements GarmeVel.PluginInterface.IPluginHost

    Private ReadOnly DataPath As String
    Private ReadOnly Container As New Panel
    Public Event OnEntitySelectedChanged As GarmeVel.PluginInterface.IPluginHost.OnEntitySelectedChangedEventHandler Implements GarmeVel.PluginInterface.IPluginHost.OnEntitySelectedChanged

    Public Sub New(ByVal folder As String)
        DataPath = folder
    End Sub

    Public ReadOnly Property ApplicationPath As String Implements GarmeVel.PluginInterface.IPluginHost.ApplicationPath
        Get
            Return AppDomain.CurrentDomain.BaseDirectory
        End Get
    End Property
    Public ReadOnly Property ErrorHandler As New VALRENO.Utilities.ErrorHandler Implements GarmeVel.PluginInterface.IPluginHost.ErrorHandler
    Public Property IsDemo As Boolean Implements GarmeVel.PluginInterface.IPluginHost.IsDemo
    Public ReadOnly Property TaxReturnContainer(ByVal PayrollTaxReturn As PayrollTaxReturn) As Panel Implements GarmeVel.PluginInterface.IPluginHost.TaxReturnContainer
        Get
            Return Container
        End Get
    End Property
    Public ReadOnly Property ApplicationDataPath As String Implements GarmeVel.PluginInterface.IPluginHost.ApplicationDataPath
        Get
            Return DataPath
        End Get
    End Property
    Public ReadOnly Property CurrentTaxYear As String Implements GarmeVel.PluginInterface.IPluginHost.CurrentTaxYear
        Get
            Return HostExample.TaxYear
        End Get
    End Property
    Public ReadOnly Property PayrollSettings As New ETSettingsType.PayrollSettingsFile Implements GarmeVel.PluginInterface.IPluginHost.PayrollSettings
End Class

''' <summary>The annual host's services, as the withholding host's.</summary>
Public Class AnnualHost
    Implements GarmeVel.PluginInterface2.IPluginHost

    Private ReadOnly DataPath As String
    Private ReadOnly Container As New Panel
    Public Event OnEntitySelectedChanged As GarmeVel.PluginInterface2.IPluginHost.OnEntitySelectedChangedEventHandler Implements GarmeVel.PluginInterface2.IPluginHost.OnEntitySelectedChanged

    Public Sub New(ByVal folder As String)
        DataPath = folder
    End Sub

    Public ReadOnly Property ApplicationPath As String Implements GarmeVel.PluginInterface2.IPluginHost.ApplicationPath
        Get
            Return AppDomain.CurrentDomain.BaseDirectory
        End Get
    End Property
    Public ReadOnly Property ErrorHandler As New VALRENO.Utilities.ErrorHandler Implements GarmeVel.PluginInterface2.IPluginHost.ErrorHandler
    Public ReadOnly Property IsDemo As Boolean Implements GarmeVel.PluginInterface2.IPluginHost.IsDemo
    Public ReadOnly Property TaxReturnContainer(ByVal AnnualTaxReturn As AnnualTaxReturn) As Panel Implements GarmeVel.PluginInterface2.IPluginHost.TaxReturnContainer
        Get
            Return Container
        End Get
    End Property
    Public ReadOnly Property ApplicationDataPath As String Implements GarmeVel.PluginInterface2.IPluginHost.ApplicationDataPath
        Get
            Return DataPath
        End Get
    End Property
    Public ReadOnly Property CurrentTaxYear As String Implements GarmeVel.PluginInterface2.IPluginHost.CurrentTaxYear
        Get
            Return HostExample.TaxYear
        End Get
    End Property
End Class
