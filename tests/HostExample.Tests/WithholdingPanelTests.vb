Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports Xunit

''' <summary>The 480.6B.1 panel under the withholding host, on the data file the example host creates.</summary>
Public Class WithholdingPanelTests

    Private Shared Function Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>Add opens a zeroed form; saved with the municipality it shows, it validates with no errors.</summary>
    <Fact>
    Public Sub F4806B1AddSaveAndValidate()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim messages As New List(Of String)
        Dim answerer As New Timer With {.Interval = 100}
        AddHandler answerer.Tick, Sub()
                                      For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().FullName.Contains("MessageBox")).ToList()
                                          messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                          f.Close()
                                      Next
                                  End Sub
        answerer.Start()
        Dim plugin As GarmeVel.PluginInterface.WithholdingReturn = Activator.CreateInstance(Assembly.Load("GarmeVel.F4806B1").GetType("GarmeVel.PluginInterface.Plugin", True))
        Dim taxReturn = Global.HostExample.HostExample.OpenBlank(New InformativeTaxReturn(Path.Combine(folder, "Withholding.dat")), Global.HostExample.HostExample.WithholdingTables, "WithholdingHost.sql")
        plugin.Host = New Global.HostExample.WithholdingHost(folder)
        plugin.Initialize()
        Assert.True(plugin.CreateStructure(taxReturn))
        Dim nav As Control = plugin.RelatedControl(taxReturn)
        Dim window As New Form
        window.Controls.Add(plugin.Host.TaxReturnContainer(taxReturn))
        window.Controls.Add(nav)
        window.Show()

        Run(nav, "AddQuarterButton_Click", nav, EventArgs.Empty)
        Assert.Equal(0D, CDec(taxReturn.GetData.LookUpValue("F4806B1_C2_L01", "tblF4806B1")))
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("UPDATE tblF4806B1 SET ChangeOfAddress = 2, F4806B1TypeOfIndustry = 'SERVICES'"))
        Assert.True(taxReturn.GetData.ExecuteSQLStatement("UPDATE tblBasicInfo SET CompanyIndustrialCode = '5400'"))
        Dim form As New frm4806B1_rev0907(taxReturn, 1)
        plugin.Host.TaxReturnContainer(taxReturn).Controls.Add(form)
        Assert.True(CBool(Run(form, "SaveData")))
        Run(nav, "ValidateToolStripMenuItem_Click", nav, EventArgs.Empty)

        Assert.Equal("There were no error founds on your 480.6B.1", messages.Last())
        answerer.Stop()
        window.Dispose()
        taxReturn.CloseConnection()
        Directory.Delete(folder, True)
    End Sub

End Class
