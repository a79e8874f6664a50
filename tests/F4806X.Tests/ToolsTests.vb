Imports GarmeVel
Imports Xunit

''' <summary>The panel's tools, list and print jobs the withholding host offers (its tools menus are hidden under IEL).</summary>
Public Class ToolsTests

    ''' <summary>The range typed in the control-number screen's grid is saved (not its new row, nor the empty row Mono's grid commits).</summary>
    <Fact>
    Public Sub ControlNumbersScreenSavesTheRangeTypedInItsGrid()
        Using f As New F4806XFile
            Dim frm As New frmControlNumbers(f.TaxReturn, "2")
            Dim cn = CType(F4806XFile.Field(frm, "DsClientData"), dsClientData).tblControlNumbers
            frm.Show()
            ' Typed into the grid's new row as the user types it: a cell, Tab, the next cell.
            Dim grid = frm.TblControlNumbersDataGridView
            For Each cell In {"ControlFrom=1000001", "ControlTo=1000010"}
                grid.CurrentCell = grid.Rows(If(grid.CurrentRow Is Nothing, grid.NewRowIndex, grid.CurrentRow.Index)).Cells(cell.Split("="c)(0))
                grid.BeginEdit(True)
                grid.EditingControl.Text = cell.Split("="c)(1)
                grid.NotifyCurrentCellDirty(True)
            Next
            F4806XFile.Run(frm, "btnSave_Click", frm, EventArgs.Empty)
            Assert.Empty(f.Messages)
            Assert.Equal("1000001|1000010|1000001", f.Scalar("SELECT group_concat(ControlFrom || '|' || ControlTo || '|' || ControlMax, ';') FROM tblControlNumbers"))
            frm.Close()
        End Using
    End Sub

    ''' <summary>Hacienda's copy of a ticked correction (the corrections' tools menu) prints the correction's payee.</summary>
    <Fact>
    Public Sub HaciendasCopyOfACorrectionPrintsItsPayee()
        Using f As New F4806XFile(IELTaxReturn.SelectedFormTypeEnum.F4806Ac)
            f.Add4806("2", 100, 0, "000000500")
            f.Sql("UPDATE tblF4806X SET EFiled = -1; INSERT INTO tblF4806XC (F4806XID, F4806XType, PayeeID, Name, SocialSecurityNo, F4806Paid01, AmendedDate) VALUES (1, '2', 1, 'JUAN DEL PUEBLO', '581234567', 150, '12/15/2011');")
            Dim nav = f.Nav()
            Dim grid = CType(F4806XFile.Field(nav, "FormsDataGridView"), DataGridView)
            grid.Rows(0).Cells("optSelected").Value = True
            F4806XFile.Run(nav, "PrintHaciendasCopyToolStripMenuItem1_Click", nav, EventArgs.Empty)
            Dim row As DataRow = f.WaitReport().Tables("tblF4806X_rpt").Rows(0)
            Assert.Equal("JUAN DEL PUEBLO|581234567|150", row("Name") & "|" & row("SocialSecurityNo") & "|" & CInt(row("F4806Paid01")))
        End Using
    End Sub

    ''' <summary>The list paints the corrections yellow as amended, not the originals.</summary>
    <Fact>
    Public Sub ListPaintsOnlyCorrectionsAsAmended()
        Using f As New F4806XFile
            f.Add4806("2", 100, 0)
            f.Sql("INSERT INTO tblF4806XC (F4806XID, F4806XType, PayeeID, Name, SocialSecurityNo, AmendedDate) VALUES (1, '2', 1, 'JUAN DEL PUEBLO', '581234567', '12/15/2011');")
            Dim nav = f.Nav()
            Dim grid = CType(F4806XFile.Field(nav, "FormsDataGridView"), DataGridView)
            Dim colors As New List(Of Color)
            For Each shown In {"OrigAmend = 1", "OrigAmend = 2"}
                CType(F4806XFile.Field(nav, "TblF4806XGridViewBindingSource"), BindingSource).Filter = shown
                Dim e As New DataGridViewCellFormattingEventArgs(2, 0, "", GetType(String), New DataGridViewCellStyle)
                F4806XFile.Run(nav, "FormsDataGridView_CellFormatting", grid, e)
                colors.Add(e.CellStyle.BackColor)
            Next
            Assert.Equal({Color.Empty, Color.Yellow}, colors)
        End Using
    End Sub

    ''' <summary>With no sort saved for the form, the payee's, payer's and Hacienda's copies print by social security number.</summary>
    <Fact>
    Public Sub CopiesPrintBySocialSecurityNumberWithoutASavedSort()
        Using f As New F4806XFile
            f.Sql("INSERT INTO tblPayees (PayeeID, EntityID, Name, SocialSecurityNo, TypeOfBusiness) VALUES (2, 1, 'ANA ARROYO', '580000001', 1);")
            f.Add4806("2", 100, 0)
            f.Add4806("2", 200, 0)
            f.Sql("UPDATE tblF4806X SET PayeeID = 2 WHERE F4806XID = 2;")
            Dim nav = f.Nav()
            F4806XFile.Run(nav, "btnSelectAll_Click", nav, EventArgs.Empty)
            Dim shown As New List(Of String)
            For Each job In {"btnPrint_Click", "PrintPayerCopyToolStripMenuItem_Click", "PrintHaciendasCopyToolStripMenuItem_Click"}
                F4806XFile.Run(nav, job, nav, EventArgs.Empty)
                Dim rows = f.WaitReport(shown.Count + 1).Tables("tblF4806X_rpt").Rows
                shown.Add(rows(0)("SocialSecurityNo") & "|" & rows(1)("SocialSecurityNo"))
            Next
            Assert.Equal({"580000001|581234567", "580000001|581234567", "580000001|581234567"}, shown)
        End Using
    End Sub

    ''' <summary>Hacienda's copy prints in the order saved in the settings' sort for the form (as the payee's copy does).</summary>
    <Fact>
    Public Sub HaciendasCopyFollowsTheFormsSortSettings()
        Using f As New F4806XFile
            f.Sql("INSERT INTO tblPayees (PayeeID, EntityID, Name, SocialSecurityNo, TypeOfBusiness) VALUES (2, 1, 'ANA ARROYO', '589876543', 1);" &
                  "INSERT INTO tblSortSettings (TableName, FieldName, SortOrder) VALUES ('480.6A', 'Name', 1);")
            f.Add4806("2", 100, 0)
            f.Add4806("2", 200, 0)
            f.Sql("UPDATE tblF4806X SET PayeeID = 2 WHERE F4806XID = 2;")
            Dim nav = f.Nav()
            For Each row As DataGridViewRow In CType(F4806XFile.Field(nav, "FormsDataGridView"), DataGridView).Rows
                row.Cells("optSelected").Value = True
            Next
            F4806XFile.Run(nav, "PrintHaciendasCopyToolStripMenuItem_Click", nav, EventArgs.Empty)
            Dim rows = f.WaitReport().Tables("tblF4806X_rpt").Rows
            Assert.Equal("ANA ARROYO|JUAN DEL PUEBLO", rows(0)("Name") & "|" & rows(1)("Name"))
        End Using
    End Sub

End Class
