Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports Xunit

''' <summary>The 480.6A-D jobs under the withholding host, on the data file HostExample creates.</summary>
Public Class WithholdingHostTests

    ''' <summary>The tools' validation reads the host's company row whole (its physical address, industrial code and type of business).</summary>
    <Fact>
    Public Sub ValidationPassesTheHostsCompanyRow()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Try
            Dim f4806x As Assembly = Assembly.Load("GarmeVel.F4806X")
            Dim plugin As PluginInterface.WithholdingReturn = Activator.CreateInstance(f4806x.GetType("GarmeVel.PluginInterface.Plugin", True))
            plugin.Host = New Global.HostExample.WithholdingHost(folder)
            plugin.Initialize()
            Dim taxReturn = Global.HostExample.HostExample.OpenBlank(New InformativeTaxReturn(Path.Combine(folder, "Withholding.dat")), Global.HostExample.HostExample.WithholdingTables, "WithholdingHost.sql")
            Assert.True(plugin.CreateStructure(taxReturn))
            Dim filing As Object = Activator.CreateInstance(f4806x.GetType("GarmeVel.ElectronicFiling", True), taxReturn)
            Assert.True(CBool(filing.GetType().GetMethod("ValidBasicInformation").Invoke(filing, Nothing)))
            taxReturn.CloseConnection()
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
