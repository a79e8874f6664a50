Imports GarmeVel
Imports Xunit

''' <summary>
''' The 480.6A-D jobs as the main menu's buttons run them: the plugin's side panel on the company
''' file, the editors, the e-filing texts.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub RegistersAndListsReturnsOfTheChosenForm()
        Using f As New F4806XFile
            Assert.Equal(GarmeVel.PluginInterface3.IELReturnTypeEnum.F4806X, f.Plugin.ReturnType)
            f.Add4806("2", 100, 0)
            f.Add4806("2", 200, 0)
            f.Add4806("3", 300, 30)
            f.Sql("INSERT INTO tblF4806XC (F4806XID, F4806XType, PayeeID, Name, SocialSecurityNo) VALUES (1, '2', 1, 'JUAN DEL PUEBLO', '581234567');")
            Dim nav = f.Nav()
            Dim grid = CType(F4806XFile.Field(nav, "TblF4806XGridViewBindingSource"), BindingSource)
            Assert.Equal(2, grid.Count)
            Assert.Equal("JUAN DEL PUEBLO", CType(grid(0), DataRowView)("Name"))
            Assert.Equal(4, CType(F4806XFile.Field(nav, "DsClientData"), dsClientData).tblF4806XGridView.Count)
            Assert.Empty(f.Messages)
        End Using
    End Sub

End Class
