Imports System.IO
Imports System.Reflection
Imports GarmeVel
Imports GarmeVel.PluginInterface
Imports Xunit

''' <summary>W-2 and W-2c jobs under the payroll host (PluginInterface), on the data file HostExample creates.</summary>
Public Class PayrollJobsTests

    ''' <summary>
    ''' Payroll.dat as HostExample makes it, with the structures of the plugins named (their payroll-host entry
    ''' classes, given the host); message boxes are answered OK/Yes and their texts kept.
    ''' </summary>
    Private Class PayrollFile
        Implements IDisposable
        Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "HostExample.Tests." & Guid.NewGuid().ToString("N"))
        Public ReadOnly TaxReturn As PayrollTaxReturn
        Public ReadOnly Messages As New List(Of String)
        ''' <summary>
        ''' WithEvents lets Answerer_Tick handle this timer; it ticks every 100 ms and is started
        ''' only after setup.
        ''' </summary>
        Private WithEvents Answerer As New Timer With {.Interval = 100}

        ''' <summary>
        ''' The blank payroll file is made first, then each named plugin's payroll entry class is
        ''' given a WithholdingHost and builds its tables in that file, in the order given.
        ''' </summary>
        Public Sub New(ParamArray assemblies() As String)
            Directory.CreateDirectory(Folder)
            TaxReturn = Global.HostExample.HostExample.OpenBlank(New PayrollTaxReturn(Path.Combine(Folder, "Payroll.dat")), ownScript:="PayrollHost.sql")
            For Each name As String In assemblies
                Dim plugin As InformativeReturn = Activator.CreateInstance(Assembly.Load(name).GetType("GarmeVel.PluginInterface.Plugin", True))
                plugin.Host = New Global.HostExample.WithholdingHost(Folder)
                plugin.Initialize()
                Assert.True(plugin.CreateStructure(TaxReturn))
            Next
            Answerer.Start()
        End Sub

        Public Sub Sql(ByVal text As String)
            ' The statement's text is the assertion message, so a failed statement names itself.
            Assert.True(TaxReturn.GetData.ExecuteSQLStatement(text), text)
        End Sub

        Public Function Scalar(ByVal text As String) As Object
            ' Scalar runs on the file's own connection, so it sees rows written through GetData
            ' and by the forms.
            Return New OleDb.OleDbCommand(text, TaxReturn.FileConnection).ExecuteScalar()
        End Function

        Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
            ' Each message box's private text is kept, and the box is ended with Yes for Yes/No
            ' and OK for any other buttons.
            For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons) = MessageBoxButtons.YesNo, DialogResult.Yes, DialogResult.OK)
            Next
        End Sub

        ''' <summary>
        ''' The timer is stopped first and the connection closed before the folder is deleted, so
        ''' the data file is not held open.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Answerer.Stop()
            TaxReturn.CloseConnection()
            Directory.Delete(Folder, True)
        End Sub
    End Class

    Private Shared Function Make(ByVal assembly As String, ByVal type As String, ParamArray args() As Object) As Object
        Return Activator.CreateInstance(Reflection.Assembly.Load(assembly).GetType(type, True), args)
    End Function

    Private Shared Function Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        ' Unlike PanelJobTests' Run, this one finds public methods as well as non-public ones.
        Return target.GetType().GetMethod(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    Private Shared Function Member(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetProperty(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    <Fact>
    Public Sub W2ValidatesExportsAndKeepsAControlNumberRange()
        Using p As New PayrollFile("GarmeVel.W2")
            p.Sql("INSERT INTO tblEmployees (EmployeeID, EntityID, SocialSecurityNo, FirstName, LastFather, Address1, City, State, ZipCode) VALUES (1, 1, '581001234', 'JUAN', 'RIVERA', 'CALLE 1', 'SAN JUAN', 'PR', '00901')")
            p.Sql("INSERT INTO tblF499R2W2 (EntityID, F499R2W2EmployeeID, F499R2W2Wages, F499R2W2TaxWithheld, F499R2W2SocSecWages, F499R2W2SocSecTaxWithheld, F499R2W2MedWagesTips, F499R2W2MedTaxWithheld) VALUES (1, 1, 30000, 2500, 30000, 1860, 30000, 435)")
            ' Validation reads the report adapter's hidden-name columns; the Hacienda export reads the empty second address line.
            Assert.True(CBool(Run(Make("GarmeVel.W2", "GarmeVel.ElectronicFiling", p.TaxReturn), "ValidateW2")))
            Dim export = Make("GarmeVel.W2", "GarmeVel.dsClientDataTableAdapters.tblExportF499R2W2TableAdapter")
            export.GetType().GetProperty("Connection").SetValue(export, p.TaxReturn.FileConnection)
            Dim rows = CType(Make("GarmeVel.W2", "GarmeVel.dsClientData"), DataSet).Tables("tblExportF499R2W2")
            ' The export adapter uses the file's connection and is filled for entity 1; its row's
            ' Address2 must be null, because the employee has no second address line.
            Run(export, "Fill", rows, 1)
            Dim row = rows.Rows(0)
            Assert.Null(row.GetType().GetProperty("Address2").GetValue(row))

            ' A range typed one cell at a time, beside the empty row Mono's grid adds, is saved alone and padded.
            Dim ranges As Form = Make("GarmeVel.W2", "GarmeVel.frmControlNumbers", p.TaxReturn)
            ranges.Show()
            Dim table = CType(Member(ranges, "DsClientData"), DataSet).Tables("tblControlNumbers")
            ' An empty row stands in for the grid's added row; the typed row gets ControlFrom,
            ' then ControlTo, with ComputeTotal after each cell as if typed.
            table.Rows.Add(table.NewRow())
            Dim typed = table.NewRow()
            typed("ControlFrom") = "100"
            table.Rows.Add(typed)
            Run(ranges, "ComputeTotal")
            typed("ControlTo") = "199"
            Run(ranges, "ComputeTotal")
            Run(ranges, "btnSave_Click", Nothing, EventArgs.Empty)
            ' Only the typed range is saved, padded to nine digits: "100" becomes "000000100" and
            ' "199" becomes "000000199".
            Assert.Equal("000000100-000000199", CStr(p.Scalar("SELECT group_concat(ControlFrom || '-' || ControlTo) FROM tblControlNumbers")))
            ' No message may mention DBNull, which shows the empty row's null cells were not
            ' converted on save.
            Assert.DoesNotContain(p.Messages, Function(m) m.Contains("DBNull"))
        End Using
    End Sub

    <Fact>
    Public Sub W2cRangeSavedAndFiledToTheTreasury()
        ' W-2, 499R-3 and W-2c structures are all built, because the rows below fill tables from
        ' each of them.
        Using p As New PayrollFile("GarmeVel.W2", "GarmeVel.F499R3", "GarmeVel.W2c")
            p.Sql("INSERT INTO tblEmployees (EmployeeID, EntityID, SocialSecurityNo, FirstName, LastFather, Address1, City, State, ZipCode) VALUES (1, 1, '581001234', 'JUAN', 'RIVERA', 'CALLE 1', 'SAN JUAN', 'PR', '00901')")
            p.Sql("INSERT INTO tblF499R2W2 (EntityID, F499R2W2EmployeeID, F499R2W2ControlNumber, F499R2W2Wages, Efiled) VALUES (1, 1, '000000100', 30000, -1)")
            ' A correction written with only its original amounts, as a new W-2c is: its flags and corrected amounts are the table's defaults.
            p.Sql("INSERT INTO tblF499R2cW2c (EmployeeID, F499R2W2ID, EntityID, SocialSecurityNo, SocialSecurityNoCorr, FirstNameCorr, MiddleNameCorr, LastFatherCorr, LastMotherCorr, Address1Corr, Address2Corr, CityCorr, StateCorr, ZipCodeCorr, ControlNumber, Wages) VALUES (1, 1, 1, '581001234', '581001234', 'JUAN', '', 'RIVERA', '', 'CALLE 1', '', 'SAN JUAN', 'PR', '00901', '000000100', 30000)")
            p.Sql("INSERT INTO tblF499R3 (EntityID, F499R3NumberStatements, F499R3OperStartingDate, F499R301) VALUES (1, 1, '01/01/2011', 30000)")

            ' The range typed in the grid's new row, beside an empty row, is saved when its edit is ended by Save.
            Dim ranges As Form = Make("GarmeVel.W2c", "GarmeVel.frmControlNumbers", p.TaxReturn)
            ranges.Show()
            Dim grid As DataGridView = ranges.Controls.OfType(Of DataGridView).Single()
            Dim table = CType(grid.DataSource, DataTable)
            table.Rows.Add(table.NewRow())
            ' AddNew on the default view leaves a pending row as the grid's new row does; Save
            ' must end that edit so the 500-599 range is stored.
            Dim typing As DataRowView = table.DefaultView.AddNew()
            typing("ControlFrom") = "500"
            typing("ControlTo") = "599"
            Run(ranges, "btnSave_Click", Nothing, EventArgs.Empty)
            Assert.Equal("500-599", CStr(p.Scalar("SELECT group_concat(ControlFrom || '-' || ControlTo) FROM tblControlNumbers")))

            Dim treasury = [Enum].Parse(Reflection.Assembly.Load("GarmeVel.W2c").GetType("GarmeVel.ElectronicFiling+W2EFileDestination", True), "DeptOfTheTreasury")
            Dim records = CStr(Run(Make("GarmeVel.W2c", "GarmeVel.ElectronicFiling", p.TaxReturn), "GetDiskString", treasury)).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            ' The Treasury file's records must start with SU, PA, E0, E1, E2, E3 and RF, in that
            ' order.
            Assert.Equal({"SU", "PA", "E0", "E1", "E2", "E3", "RF"}, records.Select(Function(r) r.Substring(0, 2)))
            ' Filing gives the correction the first number of the new range, padded: 500 becomes
            ' "000000500".
            Assert.Equal("000000500", CStr(p.Scalar("SELECT ControlNumberCorr FROM tblF499R2cW2c")))
            Assert.Empty(p.Messages)
        End Using
    End Sub

End Class
