Imports System.IO
Imports Xunit

''' <summary>HostExample's --show: the entry class's panel in a window, on the host's data file with its own rows.</summary>
Public Class ShowPanelTests

    <Fact>
    Public Sub ShowRunsThePanelBesideTheHostsContainerOnAFileWithTheHostsRows()
        ' A fresh folder under the temp path for each run keeps the data file that Main creates
        ' apart from other runs. It is deleted at the end only when every assertion before that
        ' point passes.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim panels As New List(Of String)
        ' Main does not return while its window is open. This timer's Tick runs on the window's
        ' message loop 300 ms after start, records the type in each half of the split, and closes
        ' the form so that Main returns and the assertions below can run.
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    ' Single throws, and so fails the test, if the window holds no
                                    ' SplitContainer or more than one.
                                    Dim split As SplitContainer = Application.OpenForms(0).Controls.OfType(Of SplitContainer)().Single()
                                    panels.Add(split.Panel1.Controls(0).GetType().FullName)
                                    panels.Add(split.Panel2.Controls(0).GetType().FullName)
                                    Application.OpenForms(0).Close()
                                End Sub
        closer.Start()
        ' The arguments are the mode, the entry class name, the assembly sitting beside the test
        ' binaries, and the folder where the data file is written.
        Global.HostExample.HostExample.Main({"--show", "PluginInterface.Plugin", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GarmeVel.W2.dll"), folder})

        Assert.Equal({"GarmeVel.NavigationControl", GetType(Panel).FullName}, panels)
        ' The payroll host's company row and the payroll settings' limits, which 009's import reads; its import log.
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(folder, "Payroll.dat"))
            connection.Open()
            ' The three values are joined into one string, so a single scalar checks the company
            ' row, its joined settings row and an empty import log. If the join finds no row, the
            ' scalar comes back as Nothing and the comparison fails.
            Dim command As New Mono.Data.Sqlite.SqliteCommand("SELECT b.CompanyIDNumber || '/' || s.MaxSocialSecurity || '/' || (SELECT COUNT(*) FROM tblImportLog) FROM tblBasicInfo b JOIN tblPayrollSettings s ON s.EntityID = b.EntityID", connection)
            Assert.Equal("660000001/106800/0", CStr(command.ExecuteScalar()))
        End Using
        Directory.Delete(folder, True)
    End Sub

End Class
