Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports GarmeVel.PluginInterface
Imports Xunit

''' <summary>480.7C and 480.6A-D under the withholding host's contract (WithholdingReturn), on the data file the example host creates.</summary>
Public Class WithholdingHostTests

    ''' <summary>
    ''' The assembly is loaded by name when the class is first used, so if it is missing, every test
    ''' in this class fails.
    ''' </summary>
    Private Shared ReadOnly F4807C As Assembly = Assembly.Load("GarmeVel.F4807C")
    ''' <summary>
    ''' One shared plugin serves every test in this class. Open gives it a new Host and runs
    ''' Initialize again each time. The Object result is assigned to WithholdingReturn by an
    ''' implicit cast.
    ''' </summary>
    Private Shared ReadOnly Plugin As WithholdingReturn = Activator.CreateInstance(F4807C.GetType("GarmeVel.PluginInterface.Plugin", True))

    ''' <summary>
    ''' The steps run in this order: set the host, run Initialize, have OpenBlank build the return
    ''' on Withholding.dat from the table list and the named script, then require CreateStructure to
    ''' succeed. The caller must close the returned connection before it deletes the folder.
    ''' </summary>
    Private Shared Function Open(ByVal folder As String) As InformativeTaxReturn
        Plugin.Host = New Global.HostExample.WithholdingHost(folder)
        Plugin.Initialize()
        Dim taxReturn = Global.HostExample.HostExample.OpenBlank(New InformativeTaxReturn(Path.Combine(folder, "Withholding.dat")), Global.HostExample.HostExample.WithholdingTables, "WithholdingHost.sql")
        Assert.True(Plugin.CreateStructure(taxReturn))
        Return taxReturn
    End Function

    <Fact>
    Public Sub AssignControlNumbers_ValidatesAndNumbersTheForms()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))).FullName
        Dim taxReturn = Open(folder)
        ' Seeds one payee and one 480.7C row for entity 1. ControlNo is left unset here, so any
        ' value found later was written by the numbering step.
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblPayees (EntityID, Name, SocialSecurityNo, PayeeAddress1, PayeeCity, PayeeState, PayeeZip) VALUES (1, 'ANA LOPEZ', '581234567', 'CALLE 1', 'PONCE', 'PR', '00731')"))
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblF4807C (EntityID, PayeeID, optFormDist, optPlan, DistributionCode, AccountID, EFiled, Paid1, Paid2, Paid3, Paid4, Paid5, Paid6, Paid7, Paid8, Paid9, Paid10, Paid11, Paid12, Paid13, Paid14, Paid15A, Paid15B, Paid15C, Paid15D, Paid15E) " &
            "VALUES (1, 1, 1, 2, 'A', 0, 0, 1000, 0, 0, 200, 0, 0, 0, 0, 0, 0, 0, 0, 800, 0, 0, 0, 0, 0, 0)"))
        ' The range runs from 000000100 to 000000199. The assertion below expects the only form to
        ' get the start of the range.
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('480.7C', '000000100', '000000199', '000000100', 1)"))
        ' What Tools > Assign Control Numbers does: validate (it reads the saved query of e-filing), then number.
        Assert.True(Activator.CreateInstance(F4807C.GetType("GarmeVel.ElectronicFiling"), taxReturn).ValidF4807C())
        ' The created objects are typed Object, so AssignControlNumbers, like ValidF4807C above,
        ' is bound late at run time.
        Assert.True(Activator.CreateInstance(F4807C.GetType("GarmeVel.ControlNumbers"), taxReturn).AssignControlNumbers())
        ' tblF4807C holds a single row, so the value looked up without a condition can only come
        ' from that row.
        Assert.Equal("000000100", taxReturn.GetData.LookUpValue("ControlNo", "tblF4807C"))
        ' The connection is closed before Directory.Delete, because an open data file inside the
        ' folder could block the delete.
        taxReturn.CloseConnection()
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub PrintMenu_OffersHaciendasCopy()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))).FullName
        Dim taxReturn = Open(folder)
        ' Find with True searches all nested controls of the plugin's panel. Single fails if the
        ' strip is missing or appears twice.
        Dim strip = CType(Plugin.RelatedControl(taxReturn).Controls.Find("FormToolStrip", True).Single(), ToolStrip)
        Dim print = CType(strip.Items("PrintStripButton1"), ToolStripDropDownItem)
        ' Available is checked instead of Visible, because Visible reads False for items whose
        ' control is never shown on screen.
        Assert.True(print.Available AndAlso print.DropDownItems("PrintHaciendasCopyToolStripMenuItem").Available)
        taxReturn.CloseConnection()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>The tools' validation reads the host's company row whole (its physical address, industrial code and type of business).</summary>
    <Fact>
    Public Sub ValidationPassesTheHostsCompanyRow()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' The Try/Finally removes the folder even when an assertion fails.
        Try
            Dim f4806x As Assembly = Assembly.Load("GarmeVel.F4806X")
            ' This plugin comes from a different assembly and is local to this test, so the shared
            ' 480.7C plugin is left untouched.
            Dim plugin As PluginInterface.WithholdingReturn = Activator.CreateInstance(f4806x.GetType("GarmeVel.PluginInterface.Plugin", True))
            plugin.Host = New Global.HostExample.WithholdingHost(folder)
            plugin.Initialize()
            Dim taxReturn = Global.HostExample.HostExample.OpenBlank(New InformativeTaxReturn(Path.Combine(folder, "Withholding.dat")), Global.HostExample.HostExample.WithholdingTables, "WithholdingHost.sql")
            Assert.True(plugin.CreateStructure(taxReturn))
            Dim filing As Object = Activator.CreateInstance(f4806x.GetType("GarmeVel.ElectronicFiling", True), taxReturn)
            ' The method is looked up by name. If it does not exist, GetMethod returns Nothing and
            ' the Invoke call throws.
            Assert.True(CBool(filing.GetType().GetMethod("ValidBasicInformation").Invoke(filing, Nothing)))
            taxReturn.CloseConnection()
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
