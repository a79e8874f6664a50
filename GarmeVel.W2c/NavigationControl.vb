' Lists the 499R-2c/W-2c correction forms of one entity in a grid and drives the work done on
' them: opening a form for editing, filtering, ticking rows, deleting and printing. The
' constructor takes the connection and entity ID from the tax return according to MyHostType, and
' LoadData fills the grid from them. LoadData runs again after an add, a delete, a save or delete
' raised by an editor, and, for annual returns, a change of entity in the host. The optSelected
' check column is the selection that delete and all four print handlers read row by row. Each
' print handler copies the ticked rows into a separate dataset, sorts them by the saved sort
' settings and hands them to one Printpdf method.
Option Explicit On
Imports System.Data.OleDb

Public Class NavigationControl
    ''' <summary>
    ''' Held as Object because it may be any of three return types. It is cast only in the
    ''' constructor and is otherwise passed on unchanged to editors and dialogs.
    ''' </summary>
    Private TaxReturn As Object
    ''' <summary>
    ''' Copied from the return's FileConnection and assigned to every table adapter just before use,
    ''' so a new entity's connection is picked up on the next call.
    ''' </summary>
    Private Connection As OleDbConnection
    ''' <summary>
    ''' Key for the grid fill in LoadData and for the basic-info fill in the print handlers.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' Set only in the constructor's last branch. For ANNUAL and PARENT hosts it stays False, so
    ''' GetTextLanguage returns the Spanish text there.
    ''' </summary>
    Dim ENGLanguage As Boolean = False
    ''' <summary>
    ''' Toggle state for btnSelectAll, kept apart from the check boxes themselves. For example,
    ''' after one click ticks every row and the user then unticks two, the next click clears every
    ''' row rather than ticking those two again.
    ''' </summary>
    Private selectAllRecords As Boolean = False
    Dim cls As New VALRENO.Utilities.Functions()


    ''' <summary>
    ''' The fields must be set before LoadData runs, because LoadData reads Connection and EntityID.
    ''' ENGLanguage is also set by then, so the search prompt text is chosen correctly.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            Connection = CType(theTaxReturn, AnnualTaxReturn).FileConnection
            EntityID = CType(theTaxReturn, AnnualTaxReturn).EntityID
            ' Only annual hosts subscribe to entity changes, so only they refill the grid when
            ' another entity is chosen. The handler is typed for AnnualTaxReturn.
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf AnnualEntityChanged
        ElseIf MyHostType = ReturnType.PARENT Then
            Connection = CType(theTaxReturn, PayrollTaxReturn).FileConnection
            EntityID = CType(theTaxReturn, PayrollTaxReturn).EntityID
        Else
            ' This branch takes every host type other than ANNUAL and PARENT, IEL included. The
            ' cast throws if the object is not an IELTaxReturn.
            Connection = CType(theTaxReturn, IELTaxReturn).FileConnection
            EntityID = CType(theTaxReturn, IELTaxReturn).EntityID
            ' The culture's language is compared, so a specific culture such as "en-US" sets
            ' ENGLanguage too.
            ENGLanguage = IIf(Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        Me.LoadData()
        Me.Dock = DockStyle.Fill

    End Sub

    ''' <summary>
    ''' Replaces all three fields before refilling, so later edits, deletes and prints act on the
    ''' newly selected entity.
    ''' </summary>
    Private Sub AnnualEntityChanged(ByVal theTaxReturn As AnnualTaxReturn)
        TaxReturn = theTaxReturn
        Connection = theTaxReturn.FileConnection
        EntityID = theTaxReturn.EntityID
        LoadData()
    End Sub

    ''' <summary>
    ''' The adapter's connection is reassigned on every call because Connection may have changed
    ''' since the last fill. A failed fill is reported, and the IEL display settings below still
    ''' run.
    ''' </summary>
    Private Sub LoadData()
        Try
            Me.TblF499R2cW2cGridViewTableAdapter.Connection = Connection
            TblF499R2cW2cGridViewTableAdapter.Fill(Me.DsClientData.tblF499R2cW2cGridView, EntityID)
        Catch ex As Exception
            modUtilities.MyErrorHandler(ex)
        End Try
        ' Repeats part of the IEL setup in NavigationControl_Load, so the caption stays hidden and
        ' the prompt stays translated after each refill.
        If MyHostType = ReturnType.IEL Then
            NavigateBarCaption1.Visible = False
            If ENGLanguage = False Then
                EmployeeSearchTextBox.PromptedText = "Buscar"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens an editor only for a click in the SocialSecurityNoCorr column on a data row (row index
    ''' -1 is the header) while exactly one grid row is selected.
    ''' </summary>
    Private Sub FormsDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FormsDataGridView.CellContentClick
        If e.ColumnIndex = SocialSecurityNoCorr.Index And e.RowIndex <> -1 AndAlso FormsDataGridView.SelectedRows.Count = 1 Then
            Me.Cursor = Cursors.WaitCursor
            ' The ID is read from the selected row, not from e.RowIndex.
            Dim theF499R2cW2cID As Integer = CInt(FormsDataGridView.SelectedRows(0).Cells(F499R2cW2cID.Name).Value)
            Dim cont As Integer = 0
            Dim form As frmF499R2C_rev0911 = Nothing
            ' Only tax year "2011" has an editor. Any other year gets the not-available message.
            Select Case MyCurrentTaxYear
                Case "2011"
                    ' Counts editors of this type already open in the return's container and keeps
                    ' a reference to the last one found.
                    For Each ctrl As UserControl In MyTaxReturnContainer(TaxReturn).Controls
                        If TypeOf (ctrl) Is frmF499R2C_rev0911 Then
                            cont = cont + 1
                            form = CType(ctrl, frmF499R2C_rev0911)
                        End If
                    Next
                    ' With exactly one open editor, it is reused. If it shows a different record,
                    ' it loads the new ID only when CloseForm returns True. If it already shows
                    ' this record, nothing changes. With zero editors, or more than one, all
                    ' opened forms are closed and a fresh editor is opened.
                    If cont = 1 Then
                        If form.theF499R2cW2cID <> theF499R2cW2cID Then
                            If form.CloseForm() Then
                                form.ReloadData(theF499R2cW2cID)
                            End If
                        End If
                    Else
                        CloseOpenedForms(TaxReturn)
                        Dim frm As New frmF499R2C_rev0911(TaxReturn, theF499R2cW2cID)
                        ' These handlers are attached only when an editor is created here, so a
                        ' reused editor keeps its original handlers. Saving or deleting in the
                        ' editor then refills the grid.
                        AddHandler frm.OnSaveData, AddressOf LoadData
                        AddHandler frm.OnDeleted, AddressOf LoadData
                        OpenaForm(TaxReturn, frm)
                    End If

                Case Else
                    MsgBox("This form is not avalilable yet.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            End Select
            Me.Cursor = Cursors.Default
        End If

    End Sub
 
    ''' <summary>
    ''' Digits-only input filters by corrected SSN prefix. Anything else matches anywhere in the
    ''' name, with single quotes doubled and *, %, [ and ] bracketed for the filter syntax, so they
    ''' match as typed. For example, "123" gives
    ''' "SocialSecurityNoCorr LIKE '123*'", and "O'NEIL" gives "CompleteName LIKE '*O''NEIL*'".
    ''' Empty text leaves filter as Nothing, which clears it.
    ''' </summary>
    Private Sub EmployeeSearchTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EmployeeSearchTextBox.KeyUp
        ' An empty typed table, used only to read column names so the filter text follows the
        ' dataset schema.
        Dim x As New dsClientData.tblF499R2cW2cGridViewDataTable
        Dim filter As String = Nothing

        If EmployeeSearchTextBox.TextLength > 0 Then
            ' The parsed value is discarded. TryParse only picks the branch. It also accepts a
            ' sign or surrounding spaces, so "-12" takes the SSN branch. A digit string beyond the
            ' Integer range, such as "1234567890123", fails to parse and is searched as a name.
            Dim result As Integer = Nothing
            If Integer.TryParse(EmployeeSearchTextBox.Text, result) Then
                filter = x.SocialSecurityNoCorrColumn.ColumnName & " LIKE '" & Me.EmployeeSearchTextBox.Text & "*'"
            Else
                filter = x.CompleteNameColumn.ColumnName & " LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(Me.EmployeeSearchTextBox.Text) & "*'"
            End If
        End If
        ' Runs on every key release, so the binding source re-filters as the user types.
        Me.TblF499R2cW2cGridViewBindingSource.Filter = filter

    End Sub

    ''' <summary>
    ''' Writes the same new value into every row, whatever the current boxes show, so each click
    ''' either ticks everything or clears everything.
    ''' </summary>
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        selectAllRecords = Not selectAllRecords
        For Each row As DataGridViewRow In FormsDataGridView.Rows
            row.Cells(optSelected.Index).Value = selectAllRecords
        Next
    End Sub

    ''' <summary>
    ''' The grid is refilled only when the selection dialog returns OK. A cancel leaves it
    ''' unchanged.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Dim empl = New frmEmployeeSelect(TaxReturn)
        If empl.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.LoadData()
        End If
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        ' EndEdit commits a check box still being edited, so the last click counts as a selection.
        FormsDataGridView.EndEdit()
        If MsgBox(GetTextLanguage("Are you sure you want to delete the selected F499R-2c/W-2c Returns?", _
                                  "¿Esta seguro que quiere borrar las formas seleccionadas?"), _
                 CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            ' A second confirmation is required. Declining either dialog skips the delete, but the
            ' grid is still refilled at the end.
            If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", _
                                             "Una vez borrada, la información se perderá. ¿Desea continuar?"), _
                            CType(MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, MsgBoxStyle), My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                Dim pb As New VALRENO.Utilities.ProgressBar(GetTextLanguage("Deleting Selected Returns", "Borrando las formas"), 0, 100, 1)
                Try
                    ' Two steps before the loop plus one per row, so the bar ends full. For
                    ' example, 8 rows give a maximum of 10.
                    pb.progressMax = 2 + FormsDataGridView.RowCount
                    pb.Show()
                    pb.IncreaseProgress()
                    Me.TblF499R2cW2cTableAdapter.Connection = Connection
                    pb.IncreaseProgress()
                    For Each row As DataGridViewRow In FormsDataGridView.Rows
                        pb.IncreaseProgress()
                        If CBool(FormsDataGridView.Item(optSelected.Index, row.Index).Value) Then
                            ' Each ticked row is deleted at once by its ID. If one delete throws,
                            ' the loop stops, rows already deleted stay deleted, and the error is
                            ' reported after the bar closes.
                            Me.TblF499R2cW2cTableAdapter.Delete(CInt(row.Cells(F499R2cW2cID.Index).Value))
                        End If
                    Next
                    pb.Close()
                Catch ex As Exception
                    pb.Close()
                    modUtilities.MyErrorHandler(ex)
                End Try
            End If
        End If
        ' Refills whether or not anything was deleted, so the grid always matches the database
        ' after this handler.
        Me.LoadData()
    End Sub

    Private Sub ControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlNumbersToolStripMenuItem.Click
        ' Modal dialog for the return's control numbers; nothing is refreshed afterwards.
        Dim ctrnums As New frmControlNumbers(TaxReturn)
        ctrnums.ShowDialog()
    End Sub

    Private Sub EFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EFileToolStripMenuItem.Click
        Dim efile As New ElectronicFiling(TaxReturn)
        ' Opened forms are closed before the filing dialog is shown modally.
        CloseOpenedForms(TaxReturn)
        Dim frm As New frmElectronicFiling(TaxReturn)
        frm.ShowDialog()
    End Sub

    Private Sub Validate499R2cW2cPRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Validate499R2cW2cPRToolStripMenuItem.Click
        Dim efile As New ElectronicFiling(TaxReturn)
        ' A message appears only when validation returns True. On False this handler shows
        ' nothing.
        If efile.ValidateW2c Then
            MsgBox("The 499R-2c/W-2cPR forms were successfully validated.", _
                   CType(MsgBoxStyle.Information + MsgBoxStyle.OkOnly, MsgBoxStyle), My.Settings.MsgBoxTitle)
        End If
    End Sub

    Private Sub SettingsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripButton.Click
        ' Modal settings dialog for this return.
        Dim frm As New frmSettings(TaxReturn)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prints the checked rows in the saved sort order, followed by Print. The other three print
    ''' handlers repeat these steps and differ only in the final Print call, so keep changes in step.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' EndEdit commits a pending check box edit before the rows are read.
        FormsDataGridView.EndEdit()
        Dim pb As New VALRENO.Utilities.ProgressBar(GetTextLanguage("Preparing for Print", "Preparando para impresión"), 0, 100, 1)
        ' Two steps before the loop, one per row, then one each after the loop, the sort read and
        ' the print. For example, 8 rows give 13.
        pb.progressMax = 5 + FormsDataGridView.Rows.Count
        pb.Show()
        Dim myPrinting As New Printpdf()
        Dim dsPrinting As New dsClientData
        ' Turned off so rows imported on their own, without related rows, do not raise constraint
        ' errors.
        dsPrinting.EnforceConstraints = False
        Dim totSelected As Integer = 0
        pb.IncreaseProgress()
        Dim tblF499R2cW2cTA_rpt As New GarmeVel.dsClientDataTableAdapters.tblF499R2cW2c_rptTableAdapter
        tblF499R2cW2cTA_rpt.Connection = Connection
        pb.IncreaseProgress()

        For Each row As DataGridViewRow In FormsDataGridView.Rows
            pb.IncreaseProgress()
            If CBool(row.Cells(optSelected.Index).Value) Then
                ' Each form's row is fetched into the control's own report table, which is reused
                ' for every ticked row. Only its first row is copied into dsPrinting.
                tblF499R2cW2cTA_rpt.FillByFormID(Me.DsClientData.tblF499R2cW2c_rpt, CInt(row.Cells(F499R2cW2cID.Index).Value))
                dsPrinting.tblF499R2cW2c_rpt.ImportRow(Me.DsClientData.tblF499R2cW2c_rpt.Rows(0))
                totSelected = totSelected + 1
            End If
        Next
        pb.IncreaseProgress()
        If totSelected > 0 Then
            Dim dv As New DataView(dsPrinting.tblF499R2cW2c_rpt)
            ' The ? placeholder is positional in OleDb, so the named parameter below fills it by
            ' order. The sort fields come back in SortOrder.
            Dim da As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Connection)
            da.SelectCommand.Parameters.AddWithValue("TableName", DsClientData.tblF499R2cW2c.TableName)
            Dim sort As String = ""
            Me.DsClientData.tblSortSettings.Clear()
            da.Fill(Me.DsClientData.tblSortSettings)
            pb.IncreaseProgress()
            ' Fields are joined with ", " and the trailing two characters are cut. For example,
            ' rows LastName and FirstName give "LastName, FirstName". With no saved settings, the
            ' sort is by SocialSecurityNo.
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each row As dsClientData.tblSortSettingsRow In Me.DsClientData.tblSortSettings.Rows
                    sort = sort & row.FieldName & ", "
                Next
                sort = sort.Substring(0, sort.Length - 2)
                dv.Sort = sort
            Else
                sort = "SocialSecurityNo"
                dv.Sort = sort
            End If
            Try
                ' ToTable materialises the rows in view order. They are written out, cleared and
                ' read back so dsPrinting holds them sorted. A failed write or read is reported
                ' and nothing is printed.
                dv.ToTable.WriteXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch ex As Exception
                pb.Close()
                modUtilities.MyErrorHandler(ex)
                Exit Sub
            End Try
            ' Cleared before reading back, so the table holds only the sorted copy and no
            ' duplicates.
            dsPrinting.tblF499R2cW2c_rpt.Clear()
            Try
                dsPrinting.tblF499R2cW2c_rpt.ReadXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch ex As Exception
                pb.Close()
                modUtilities.MyErrorHandler(ex)
                Exit Sub
            End Try
            Try
                ' A failed delete is ignored. The fixed file name in the temp folder is
                ' overwritten on the next print.
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try
            ' Basic info for the current entity is added to the print dataset before printing.
            Dim TblBITA As New GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter
            TblBITA.Connection = Me.Connection
            TblBITA.Fill(dsPrinting.tblBasicInfo, EntityID)
            myPrinting.Print(dsPrinting)
            pb.IncreaseProgress()
            pb.Close()
        Else
            ' The bar is closed before the message, so the message is not left behind it.
            pb.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print.", "Favor de seleccionar al menos una forma a imprimir."), _
                   CType(MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MsgBoxStyle), My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' Hacienda's copy from the settings menu and the toolbar's Print menu. Same steps as
    ''' btnPrint_Click, ending in PrintHaciendaCopy.
    ''' </summary>
    Private Sub HaciendasCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HaciendasCopyToolStripMenuItem.Click, HaciendasCopyToolStripMenuItem1.Click
        ' EndEdit commits a pending check box edit before the ticked rows are read.
        FormsDataGridView.EndEdit()
        Dim pb As New VALRENO.Utilities.ProgressBar(GetTextLanguage("Preparing for Print", "Preparando para impresión"), 0, 100, 1)
        pb.progressMax = 5 + FormsDataGridView.Rows.Count
        pb.Show()
        Dim myPrinting As New Printpdf()
        Dim dsPrinting As New dsClientData
        dsPrinting.EnforceConstraints = False
        Dim totSelected As Integer = 0
        pb.IncreaseProgress()
        Dim tblF499R2cW2cTA_rpt As New GarmeVel.dsClientDataTableAdapters.tblF499R2cW2c_rptTableAdapter
        tblF499R2cW2cTA_rpt.Connection = Connection
        pb.IncreaseProgress()

        For Each row As DataGridViewRow In FormsDataGridView.Rows
            pb.IncreaseProgress()
            If CBool(row.Cells(optSelected.Index).Value) Then
                tblF499R2cW2cTA_rpt.FillByFormID(Me.DsClientData.tblF499R2cW2c_rpt, CInt(row.Cells(F499R2cW2cID.Index).Value))
                dsPrinting.tblF499R2cW2c_rpt.ImportRow(Me.DsClientData.tblF499R2cW2c_rpt.Rows(0))
                totSelected = totSelected + 1
            End If
        Next
        pb.IncreaseProgress()
        ' With nothing ticked, the bar closes and the user is asked to select a form.
        If totSelected > 0 Then
            Dim dv As New DataView(dsPrinting.tblF499R2cW2c_rpt)
            Dim da As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Connection)
            da.SelectCommand.Parameters.AddWithValue("TableName", DsClientData.tblF499R2cW2c.TableName)
            Dim sort As String = ""
            Me.DsClientData.tblSortSettings.Clear()
            da.Fill(Me.DsClientData.tblSortSettings)
            pb.IncreaseProgress()
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each row As dsClientData.tblSortSettingsRow In Me.DsClientData.tblSortSettings.Rows
                    sort = sort & row.FieldName & ", "
                Next
                sort = sort.Substring(0, sort.Length - 2)
                dv.Sort = sort
            Else
                sort = "SocialSecurityNo"
                dv.Sort = sort
            End If
            Try
                dv.ToTable.WriteXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch ex As Exception
                pb.Close()
                modUtilities.MyErrorHandler(ex)
                Exit Sub
            End Try
            dsPrinting.tblF499R2cW2c_rpt.Clear()
            Try
                dsPrinting.tblF499R2cW2c_rpt.ReadXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch ex As Exception
                pb.Close()
                modUtilities.MyErrorHandler(ex)
                Exit Sub
            End Try
            Try
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try
            Dim TblBITA As New GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter
            TblBITA.Connection = Me.Connection
            TblBITA.Fill(dsPrinting.tblBasicInfo, EntityID)
            ' The only step that differs from btnPrint_Click.
            myPrinting.PrintHaciendaCopy(dsPrinting)
            pb.IncreaseProgress()
            pb.Close()
        Else
            pb.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma para imprimir"), _
                   CType(MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MsgBoxStyle), My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' Social Security's copy, from two menu items. Follows the btnPrint_Click steps, including the
    ''' sort fallback and temp-file round trip, and ends in PrintSSaCopy.
    ''' </summary>
    Private Sub PrintSocialSecuritysCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSocialSecuritysCopyToolStripMenuItem.Click, SocialSecuritysCopyToolStripMenuItem.Click
        FormsDataGridView.EndEdit()
        Dim pb As New VALRENO.Utilities.ProgressBar(GetTextLanguage("Preparing for Print", "Preparando para Impresión"), 0, 100, 1)
        pb.progressMax = 5 + FormsDataGridView.Rows.Count
        pb.Show()
        Dim myPrinting As New Printpdf()
        Dim dsPrinting As New dsClientData
        dsPrinting.EnforceConstraints = False
        Dim totSelected As Integer = 0
        pb.IncreaseProgress()
        Dim tblF499R2cW2cTA_rpt As New GarmeVel.dsClientDataTableAdapters.tblF499R2cW2c_rptTableAdapter
        tblF499R2cW2cTA_rpt.Connection = Connection
        pb.IncreaseProgress()

        For Each row As DataGridViewRow In FormsDataGridView.Rows
            pb.IncreaseProgress()
            If CBool(row.Cells(optSelected.Index).Value) Then
                ' As in btnPrint_Click, only the first fetched row of each ticked form is copied.
                tblF499R2cW2cTA_rpt.FillByFormID(Me.DsClientData.tblF499R2cW2c_rpt, CInt(row.Cells(F499R2cW2cID.Index).Value))
                dsPrinting.tblF499R2cW2c_rpt.ImportRow(Me.DsClientData.tblF499R2cW2c_rpt.Rows(0))
                totSelected = totSelected + 1
            End If
        Next
        pb.IncreaseProgress()
        If totSelected > 0 Then
            Dim dv As New DataView(dsPrinting.tblF499R2cW2c_rpt)
            Dim da As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Connection)
            da.SelectCommand.Parameters.AddWithValue("TableName", DsClientData.tblF499R2cW2c.TableName)
            Dim sort As String = ""
            Me.DsClientData.tblSortSettings.Clear()
            da.Fill(Me.DsClientData.tblSortSettings)
            pb.IncreaseProgress()
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each row As dsClientData.tblSortSettingsRow In Me.DsClientData.tblSortSettings.Rows
                    sort = sort & row.FieldName & ", "
                Next
                sort = sort.Substring(0, sort.Length - 2)
                dv.Sort = sort
            Else
                sort = "SocialSecurityNo"
                dv.Sort = sort
            End If
            Try
                dv.ToTable.WriteXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch ex As Exception
                pb.Close()
                modUtilities.MyErrorHandler(ex)
                Exit Sub
            End Try
            dsPrinting.tblF499R2cW2c_rpt.Clear()
            Try
                dsPrinting.tblF499R2cW2c_rpt.ReadXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch ex As Exception
                pb.Close()
                modUtilities.MyErrorHandler(ex)
                Exit Sub
            End Try
            Try
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try
            Dim TblBITA As New GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter
            TblBITA.Connection = Me.Connection
            TblBITA.Fill(dsPrinting.tblBasicInfo, EntityID)
            ' The only step that differs from btnPrint_Click.
            myPrinting.PrintSSaCopy(dsPrinting)
            pb.IncreaseProgress()
            pb.Close()
        Else
            pb.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Favor de seleccionar al menos una forma para impresión"), _
                   CType(MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MsgBoxStyle), My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' Employer's copy, from two menu items. Follows the btnPrint_Click steps and ends in
    ''' PrintEmployerCopy.
    ''' </summary>
    Private Sub PrintEmployersCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintEmployersCopyToolStripMenuItem.Click, EmployersCopyToolStripMenuItem.Click
        FormsDataGridView.EndEdit()
        Dim pb As New VALRENO.Utilities.ProgressBar(GetTextLanguage("Preparing for Print", "Preparando para impresión"), 0, 100, 1)
        pb.progressMax = 5 + FormsDataGridView.Rows.Count
        pb.Show()
        Dim myPrinting As New Printpdf()
        Dim dsPrinting As New dsClientData
        dsPrinting.EnforceConstraints = False
        Dim totSelected As Integer = 0
        pb.IncreaseProgress()
        Dim tblF499R2cW2cTA_rpt As New GarmeVel.dsClientDataTableAdapters.tblF499R2cW2c_rptTableAdapter
        tblF499R2cW2cTA_rpt.Connection = Connection
        pb.IncreaseProgress()

        For Each row As DataGridViewRow In FormsDataGridView.Rows
            pb.IncreaseProgress()
            If CBool(row.Cells(optSelected.Index).Value) Then
                ' Same fetch and copy of each ticked form as the other print handlers.
                tblF499R2cW2cTA_rpt.FillByFormID(Me.DsClientData.tblF499R2cW2c_rpt, CInt(row.Cells(F499R2cW2cID.Index).Value))
                dsPrinting.tblF499R2cW2c_rpt.ImportRow(Me.DsClientData.tblF499R2cW2c_rpt.Rows(0))
                totSelected = totSelected + 1
            End If
        Next
        pb.IncreaseProgress()
        If totSelected > 0 Then
            Dim dv As New DataView(dsPrinting.tblF499R2cW2c_rpt)
            Dim da As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Connection)
            da.SelectCommand.Parameters.AddWithValue("TableName", DsClientData.tblF499R2cW2c.TableName)
            Dim sort As String = ""
            Me.DsClientData.tblSortSettings.Clear()
            da.Fill(Me.DsClientData.tblSortSettings)
            pb.IncreaseProgress()
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each row As dsClientData.tblSortSettingsRow In Me.DsClientData.tblSortSettings.Rows
                    sort = sort & row.FieldName & ", "
                Next
                sort = sort.Substring(0, sort.Length - 2)
                dv.Sort = sort
            Else
                sort = "SocialSecurityNo"
                dv.Sort = sort
            End If
            Try
                dv.ToTable.WriteXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch ex As Exception
                pb.Close()
                modUtilities.MyErrorHandler(ex)
                Exit Sub
            End Try
            dsPrinting.tblF499R2cW2c_rpt.Clear()
            Try
                dsPrinting.tblF499R2cW2c_rpt.ReadXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch ex As Exception
                pb.Close()
                modUtilities.MyErrorHandler(ex)
                Exit Sub
            End Try
            Try
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try
            Dim TblBITA As New GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter
            TblBITA.Connection = Me.Connection
            TblBITA.Fill(dsPrinting.tblBasicInfo, EntityID)
            ' The only step that differs from btnPrint_Click.
            myPrinting.PrintEmployerCopy(dsPrinting)
            pb.IncreaseProgress()
            pb.Close()
        Else
            pb.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma para impresión"), _
                   CType(MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MsgBoxStyle), My.Settings.MsgBoxTitle)
        End If
    End Sub

    Private Sub Export499R2cW2cToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Export499R2cW2cToolStripMenuItem.Click
        ' Modal export dialog for the current return.
        Dim frm As New frmExport(TaxReturn)
        frm.ShowDialog()
    End Sub
  
   
    ''' <summary>
    ''' Changes the look only for IEL hosts: the caption, settings menu and panel backgrounds are
    ''' removed, and button labels switch to Spanish when the UI language is not English. Other
    ''' hosts keep the designer's labels.
    ''' </summary>
    Private Sub NavigationControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If MyHostType = ReturnType.IEL Then
            NavigateBarCaption1.Visible = False
            SettingsMEnuToolStripButton.Visible = False
            Me.CustomPanel1.BackgroundImage = Nothing
            Me.BasicSearchPanel.BackgroundImage = Nothing
            If ENGLanguage = False Then
                AddButton.Text = "Añadir"
                DeleteToolStripButton.Text = "Borrar"
                btnSelectAll.Text = "Seleccionar Todos"
                btnPrint.Text = "Imprimir Seleccionados"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Picks between the two strings by ENGLanguage alone. Because that flag is set only for the
    ''' constructor's last branch, ANNUAL and PARENT hosts get the Spanish string from every caller.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function
End Class
