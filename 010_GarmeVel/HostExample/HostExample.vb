' An example of the maker's two other hosts, doing their part and no more: the withholding host
' (PluginInterface: WithholdingReturn, or InformativeReturn on a PayrollTaxReturn) and the annual host
' (PluginInterface2: AnnualReturn). For each entry class of a plugin it creates a blank data file,
' hands the plugin a host and the return, and calls its lifecycle members.
'   mono HostExample.exe <plugin .dll> [folder for the data files]
Public Module HostExample

    Public Const TaxYear As String = "2011"

    Sub Main(ByVal args() As String)
        Dim folder As String = If(args.Length > 1, args(1), Path.GetTempPath())
        For Each entry As Type In Reflection.Assembly.LoadFrom(args(0)).GetExportedTypes()
            If entry.IsAbstract Then Continue For
            Dim plugin As Object = Nothing
            If GetType(WithholdingReturn).IsAssignableFrom(entry) OrElse GetType(InformativeReturn).IsAssignableFrom(entry) OrElse GetType(AnnualReturn).IsAssignableFrom(entry) Then
                plugin = Activator.CreateInstance(entry)
            End If
            If TypeOf plugin Is WithholdingReturn Then RunWithholding(plugin, folder)
            If TypeOf plugin Is InformativeReturn Then RunInformative(plugin, folder)
            If TypeOf plugin Is AnnualReturn Then RunAnnual(plugin, folder)
        Next
    End Sub

    ''' <summary>
    ''' The host's own tables (employees and payrolls), which the plugins' transfers read. Their shapes are
    ''' those of the program's schema scripts (Schema\*.sql next to this program).
    ''' </summary>
    Public ReadOnly HostTables() As String = {"tblEmployees", "tblPayrollGroups", "tblPayrollSettings", "tblPayroll", "tblPayrollDetail"}

    ''' <summary>
    ''' Creates a data file for the return (replacing one left from an earlier run) holding only the host's
    ''' own tables (the schema scripts are SQLite SQL, run on the file as such), and opens it.
    ''' </summary>
    Public Function OpenBlank(Of T As PayrollTaxReturn)(ByVal taxReturn As T) As T
        If File.Exists(taxReturn.FilePath) Then File.Delete(taxReturn.FilePath)
        Dim manager As New VALRENO.Utilities.MdbManagement
        If Not manager.CreateMDBFile(taxReturn.ConnectionString) Then Throw New IOException("Cannot create " & taxReturn.FilePath)
        Dim created As New List(Of String)
        Dim sqlite As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & taxReturn.FilePath)
        sqlite.Open()
        For Each script As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema"), "*.sql").OrderBy(Function(f) f, StringComparer.Ordinal)
            Dim text As String = String.Join(vbLf, File.ReadAllLines(script).Where(Function(l) Not l.TrimStart().StartsWith("--")))
            For Each statement As String In text.Split(";"c)
                Dim table As Match = Regex.Match(statement, "^\s*CREATE\s+TABLE\s+(IF\s+NOT\s+EXISTS\s+)?(\w+)", RegexOptions.IgnoreCase)
                If table.Success AndAlso HostTables.Contains(table.Groups(2).Value) AndAlso Not created.Contains(table.Groups(2).Value) Then
                    Using command As New Mono.Data.Sqlite.SqliteCommand(statement, sqlite)
                        command.ExecuteNonQuery()
                    End Using
                    created.Add(table.Groups(2).Value)
                End If
            Next
        Next
        sqlite.Close()
        taxReturn.EntityID = 1
        If Not taxReturn.OpenConnection() Then Throw taxReturn.ReturnedExeption
        Return taxReturn
    End Function

    Private Function DataFile(ByVal folder As String, ByVal entry As Object, ByVal host As String) As String
        Return Path.Combine(folder, entry.GetType().Assembly.GetName().Name & "." & host & ".dat")
    End Function

    Private Sub Show(ByVal member As String, ByVal value As Object)
        Console.WriteLine("  {0,-28} {1}", member, value)
    End Sub

    Public Sub RunWithholding(ByVal plugin As WithholdingReturn, ByVal folder As String)
        Dim taxReturn As InformativeTaxReturn = OpenBlank(New InformativeTaxReturn(DataFile(folder, plugin, "Withholding")))
        plugin.Host = New WithholdingHost(folder)
        plugin.Initialize()
        Console.WriteLine("{0} through WithholdingReturn, data file {1}", plugin.GetType().FullName, taxReturn.FilePath)
        Show("Name / Version", plugin.Name & " " & plugin.Version)
        Show("Description", plugin.Description)
        Show("ReturnGroup / ReturnType", plugin.ReturnGroup & " / " & plugin.ReturnType.ToString())
        Show("ActivationCode", plugin.ActivationCode)
        Show("NextExpirationDate", plugin.NextExpirationDate)
        Show("RemainingDays", plugin.RemainingDays)
        Show("CreateStructure", plugin.CreateStructure(taxReturn))
        Show("FileConsistency", plugin.FileConsistency(taxReturn))
        Show("IsEmpty", plugin.IsEmpty(taxReturn))
        Show("TransferFromReturn", plugin.TransferFromReturn)
        Show("TransferInformationToReturn", plugin.TransferInformationToReturn(taxReturn, "01/01/" & TaxYear, "12/31/" & TaxYear))
        Show("RelatedControl", plugin.RelatedControl(taxReturn).GetType().FullName)
        plugin.Dispose()
        taxReturn.CloseConnection()
    End Sub

    Public Sub RunInformative(ByVal plugin As InformativeReturn, ByVal folder As String)
        Dim taxReturn As PayrollTaxReturn = OpenBlank(New PayrollTaxReturn(DataFile(folder, plugin, "Payroll")))
        plugin.Host = New WithholdingHost(folder)
        plugin.Initialize()
        Console.WriteLine("{0} through InformativeReturn, data file {1}", plugin.GetType().FullName, taxReturn.FilePath)
        Show("Name / Version", plugin.Name & " " & plugin.Version)
        Show("Description", plugin.Description)
        Show("ReturnGroup / ReturnType", plugin.ReturnGroup & " / " & plugin.ReturnType.ToString())
        Show("ActivationCode", plugin.ActivationCode)
        Show("NextExpirationDate", plugin.NextExpirationDate)
        Show("RemainingDays", plugin.RemainingDays)
        Show("CreateStructure", plugin.CreateStructure(taxReturn))
        Show("FileConsistency", plugin.FileConsistency(taxReturn))
        Show("IsEmpty", plugin.IsEmpty(taxReturn))
        Show("TransferFromReturn", plugin.TransferFromReturn)
        Show("TransferInformationToReturn", plugin.TransferInformationToReturn(taxReturn, "01/01/" & TaxYear, "12/31/" & TaxYear))
        Show("RelatedControl", plugin.RelatedControl(taxReturn).GetType().FullName)
        plugin.Dispose()
        taxReturn.CloseConnection()
    End Sub

    Public Sub RunAnnual(ByVal plugin As AnnualReturn, ByVal folder As String)
        Dim taxReturn As AnnualTaxReturn = OpenBlank(New AnnualTaxReturn(DataFile(folder, plugin, "Annual")))
        plugin.Host = New AnnualHost(folder)
        plugin.Initialize(True)
        Console.WriteLine("{0} through AnnualReturn, data file {1}", plugin.GetType().FullName, taxReturn.FilePath)
        Show("Name / Version", plugin.Name & " " & plugin.Version)
        Show("Description", plugin.Description)
        Show("ReturnGroup / ReturnType", plugin.ReturnGroup & " / " & plugin.ReturnType.ToString())
        Show("ActivationCode", plugin.ActivationCode)
        Show("CreateStructure", plugin.CreateStructure(taxReturn))
        Show("FileConsistency", plugin.FileConsistency(taxReturn))
        Show("IsEmpty", plugin.IsEmpty(taxReturn))
        Show("RelatedControl", plugin.RelatedControl(taxReturn).GetType().FullName)
        plugin.Dispose()
        taxReturn.CloseConnection()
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
