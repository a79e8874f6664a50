Imports System.IO
Imports GarmeVel
Imports Xunit

''' <summary>A plugin's lifecycle under the annual host's contract (AnnualReturn), on a data file the example host creates.</summary>
Public Class AnnualHostTests

    <Fact>
    Public Sub CreateStructureMakesThePluginsTablesAndIsEmptyReadsThem()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Try
            Dim plugin As AnnualReturn = New GarmeVel.PluginInterface2.Plugin
            plugin.Host = New Global.HostExample.AnnualHost(folder)
            plugin.Initialize(True)
            Dim taxReturn As AnnualTaxReturn = Global.HostExample.HostExample.OpenBlank(New AnnualTaxReturn(Path.Combine(folder, "annual.dat")))

            Assert.True(plugin.CreateStructure(taxReturn))
            Assert.True(plugin.IsEmpty(taxReturn))
            Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (EntityID) VALUES (1)"))
            Assert.False(plugin.IsEmpty(taxReturn))
            taxReturn.CloseConnection()
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
