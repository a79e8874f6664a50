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
            Assert.Equal(1L, Convert.ToInt64(f.Scalar("SELECT COUNT(*) FROM tblF4807Dc WHERE EntityID = 1 AND F4807DID = " & id)))
            Dim nav = f.Nav()
            Assert.Equal("Zc", CStr(CType(F4807DFile.Field(nav, "cmbFormType"), ComboBox).SelectedValue))
            Assert.Equal(1, CType(F4807DFile.Field(nav, "FormsDataGridView"), DataGridView).RowCount)
        End Using
    End Sub

    Private Shared Sub Type(ByVal frm As Control, ByVal values As Dictionary(Of String, String))
        For Each kv In values
            Dim box = CType(F4807DFile.Field(frm, kv.Key), Control)
            box.Text = kv.Value
            For Each b As Binding In box.DataBindings
                b.WriteValue()
            Next
        Next
    End Sub

    ''' <summary>A new 480.7D: payee, customer number and a line are typed, validated, saved with
    ''' its payee, reopened by its ID, edited and saved again; a bad zip code is refused.</summary>
    <Fact>
    Public Sub NewFormSavesReopensAndEdits()
        Using f As New F4807DFile
            Dim frm As New frmF4807D(f.TaxReturn)
            f.Container.Controls.Add(frm)
            Type(frm, New Dictionary(Of String, String) From {{"SocialSecurityNoMaskedTextBox", "584123456"}, {"NameTextBox", "JUAN DEL PUEBLO"},
                {"PayeeAddress1TextBox", "CALLE 1"}, {"PayeeCityTextBox", "PONCE"}, {"PayeeStateTextBox", "PR"}, {"PayeeZipMaskedTextBox", "0073"},
                {"CustomerNoTextBox", "C-100"}, {"Line01AccTextBox", "ACC-1"}, {"Line01TotNumericTextBox", "1200.50"}, {"Line01IntNumericTextBox", "30.25"}})
            Assert.False(CBool(F4807DFile.Run(frm, "SaveData")))
            Type(frm, New Dictionary(Of String, String) From {{"PayeeZipMaskedTextBox", "00731"}})
            Assert.True(CBool(F4807DFile.Run(frm, "SaveData")))
            Dim id = CInt(F4807DFile.Field(frm, "theF4807DID"))
            Assert.Equal("JUAN DEL PUEBLO|C-100|ACC-1|1200.5|30.25", CStr(f.Scalar("SELECT p.Name || '|' || d.CustomerNo || '|' || d.Line01Acc || '|' || d.Line01Tot || '|' || d.Line01Int FROM tblF4807D d JOIN tblPayees p ON d.PayeeID = p.PayeeID WHERE d.F4807DID = " & id)))
            f.Container.Controls.Clear()
            Dim again As New frmF4807D(f.TaxReturn, id)
            f.Container.Controls.Add(again)
            Application.DoEvents()
            Assert.Equal("C-100", CType(F4807DFile.Field(again, "CustomerNoTextBox"), Control).Text)
            Type(again, New Dictionary(Of String, String) From {{"Line02TotNumericTextBox", "99"}, {"NameTextBox", "JUANA DEL PUEBLO"}})
            Assert.True(CBool(F4807DFile.Run(again, "SaveData")))
            Assert.Equal("JUANA DEL PUEBLO|99|1", CStr(f.Scalar("SELECT p.Name || '|' || d.Line02Tot || '|' || (SELECT COUNT(*) FROM tblF4807D) FROM tblF4807D d JOIN tblPayees p ON d.PayeeID = p.PayeeID")))
        End Using
    End Sub

    ''' <summary>The host's e-file call: control numbers assigned from the range, the 480.5 and 480.7D
    ''' records built (2500 characters each) and the forms marked filed.</summary>
    <Fact>
    Public Sub ElectronicFileDataBuildsRecordsAndMarksFiled()
        Using f As New F4807DFile
            f.AddForm("584123456", "JUAN DEL PUEBLO", 1200.5D, 30.25D)
            f.Sql("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('480.7D', '000000100', '000000199', '000000100', 1);")
            Dim ok As Boolean, t7d As String = Nothing, t5 As String = Nothing
            Assert.True(f.Plugin.GetElectronicFileData4806X(f.TaxReturn, False, False, False, ok, Nothing, Nothing, Nothing, t7d, t5))
            Assert.True(ok)
            Dim rec = t7d.Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Single(rec)
            Assert.Equal(2500, rec(0).Length)
            Assert.Contains("584123456", rec(0))
            Assert.Contains("000000100", rec(0))
            Assert.Equal(2500, t5.TrimEnd(vbCr(0), vbLf(0)).Length)
            Assert.Equal("000000120050000000003025", rec(0).Substring(341, 24))
            Assert.True(Convert.ToBoolean(f.Scalar("SELECT EFiled FROM tblF4807D")))
            Assert.Equal("000000101", CStr(f.Scalar("SELECT ControlMax FROM tblControlNumbers")))
        End Using
    End Sub
End Class
