Imports GarmeVel
Imports Xunit

''' <summary>
''' The 480.7D jobs as the main menu's button runs them: the plugin's side panel on the company
''' file, the editor, corrections, imports, control numbers, validation and the e-file text.
''' </summary>
Public Class JobTests

    Private Shared Function Grid(ByVal nav As NavigationControl) As dsClientData.tblF4807DGridViewDataTable
        Return CType(F4807DFile.Field(nav, "DsClientData"), dsClientData).tblF4807DGridView
    End Function

    <Fact>
    Public Sub RegistersAndListsOriginalsAndCorrections()
        Using f As New F4807DFile
            Assert.Equal(GarmeVel.PluginInterface3.IELReturnTypeEnum.F4807D, f.Plugin.ReturnType)
            Dim id = f.AddForm("584123456", "JUAN DEL PUEBLO", 100D, 5D)
            f.Sql("INSERT INTO tblF4807Dc (F4807DID, EntityID, Name, SocialSecurityNo) VALUES (" & id & ", 1, 'JUAN DEL PUEBLO', '584123456');")
            Dim nav = f.Nav()
            Assert.Equal({1, 2}, Grid(nav).Select(Function(r) r.OrigAmend).OrderBy(Function(x) x).ToArray())
            Assert.Equal(1, CType(F4807DFile.Field(nav, "FormsDataGridView"), DataGridView).RowCount)
        End Using
    End Sub

    ''' <summary>The corrections choice of the main menu opens the list on the corrections.</summary>
    <Fact>
    Public Sub CorrectionsChoiceListsCorrections()
        Using f As New F4807DFile(IELTaxReturn.SelectedFormTypeEnum.F4807DC)
            Dim id = f.AddForm("584123456", "JUAN DEL PUEBLO", 100D, 5D, True)
            Dim sel As New frmPayeeSelectCorr(f.TaxReturn)
            CType(F4807DFile.Field(sel, "DsClientData"), dsClientData).tblF4807D_NoCorr(0).Selected = True
            F4807DFile.Run(sel, "btnAdd_Click", sel, EventArgs.Empty)
            Assert.Equal("", String.Join("|", f.Messages.Skip(1)))
            Assert.Equal(1L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF4807Dc WHERE EntityID = 1 AND F4807DID = " & id)))
            Dim nav = f.Nav()
            Assert.Equal("Zc", CStr(CType(F4807DFile.Field(nav, "cmbFormType"), ComboBox).SelectedValue))
            Assert.Equal(1, CType(F4807DFile.Field(nav, "FormsDataGridView"), DataGridView).RowCount)
        End Using
    End Sub
End Class
