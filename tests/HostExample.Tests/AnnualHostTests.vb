Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports Xunit

''' <summary>Each plugin's lifecycle under the annual host's contract (AnnualReturn), on a data file the example host creates.</summary>
Public Class AnnualHostTests

    ''' <summary>
    ''' Each case names a plugin assembly and a table that plugin creates; the third value names a
    ''' table filled when the structure is made, or Nothing where none is checked.
    ''' </summary>
    <Theory>
    <InlineData("GarmeVel.W2", "tblF499R2W2", Nothing)>
    <InlineData("GarmeVel.W2c", "tblF499R2cW2c", Nothing)>
    <InlineData("GarmeVel.F499R3", "tblF499R3", Nothing)>
    <InlineData("GarmeVel.F4806X", "tblF4806X", "tblF4806CCaption")>
    <InlineData("GarmeVel.F4806B1", "tblF4806B1", Nothing)>
    <InlineData("GarmeVel.F48030", "tblF48030", Nothing)>
    <InlineData("GarmeVel.F4807C", "tblF4807C", Nothing)>
    Public Sub CreateStructureMakesThePluginsTablesAndIsEmptyReadsThem(ByVal assemblyName As String, ByVal table As String, ByVal seeded As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Try
            ' GetType with True throws when the entry class is missing, so a wrong assembly fails
            ' here with a clear error.
            Dim plugin As AnnualReturn = Activator.CreateInstance(Assembly.Load(assemblyName).GetType("GarmeVel.PluginInterface2.Plugin", True))
            plugin.Host = New Global.HostExample.AnnualHost(folder)
            plugin.Initialize(True)
            ' OpenBlank gives a blank annual data file in the test's own folder.
            Dim taxReturn As AnnualTaxReturn = Global.HostExample.HostExample.OpenBlank(New AnnualTaxReturn(Path.Combine(folder, "annual.dat")))

            Assert.True(plugin.CreateStructure(taxReturn))
            Assert.True(plugin.IsEmpty(taxReturn))
            ' 480.6X seeds its form lines' captions (480.6C has 11), which its saved queries join on.
            If seeded IsNot Nothing Then Assert.Equal(11, taxReturn.GetData.RecordCount("CaptionNumber", seeded))
            ' One row holding only EntityID is enough to make IsEmpty false, which shows that
            ' IsEmpty reads this table.
            Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO " & table & " (EntityID) VALUES (1)"))
            Assert.False(plugin.IsEmpty(taxReturn))
            taxReturn.CloseConnection()
        Finally
            ' Finally deletes the folder whether the test passed or not.
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
