' Runs the toolbar and menu commands of the navigation control that lists 480.6 returns in a grid:
' adding, deleting, validating, resetting control numbers, electronic filing, exporting and
' printing. Most handlers branch on cmbFormType.SelectedValue, where "2", "3", "5" and "X" select
' 480.6A, B, C and D, and the print handlers also accept other values such as "2c" for
' corrections. Handlers that change data call CloseAllOpenedForms and then reload the grid through
' LoadData, either directly or through the entry forms' OnSaveData and OnDeleted events. Row
' choice comes from the grid's optSelected column, and the EFiled column decides which checked
' rows may be deleted. Each table adapter gets the shared Connection assigned before it is used.
Option Explicit On
Imports VALRENO.Utilities.MSAccess
Imports VALRENO.Utilities.eTaxes
Imports System.Xml
Imports MSAccess = VALRENO.Utilities.MSAccess
Imports VALRENO.Utilities

Imports System.Data.OleDb
Imports GarmeVel.dsClientDataTableAdapters

Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns the English text when the ENGLanguage flag is True and the Spanish text otherwise,
    ''' so that prompts can be written once with both wordings.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage = True Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

    ''' <summary>
    ''' Closes any open forms and then shows the payee selection dialog for the current form type.
    ''' The grid is reloaded only when the dialog returns OK, so cancelling leaves the list as it
    ''' was.
    ''' </summary>
    Private Sub AddExistingPayee()
        CloseAllOpenedForms(TaxReturn)
        Dim frm As New frmPayeeSelect(TaxReturn, cmbFormType.SelectedValue)
        If (frm.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            LoadData()
        End If
    End Sub

#Region " Save File Dialog - Select Export File "
    ''' <summary>
    ''' Returns the chosen path, or an empty string when the user cancels, so a caller must test for
    ''' "" before writing anything. OptionalFilters is passed through unchanged and must follow the
    ''' dialog's "Description|*.ext" pattern, or assigning Filter raises an ArgumentException.
    ''' </summary>
    Public Function SaveDialogFile(ByVal TitleBaras As String, ByVal FileExt As String, ByVal OptionalFilters As String)
        'Creates a new Windows Save File Dialog object
        Dim SaveFileDialog As New System.Windows.Forms.SaveFileDialog()
        'Assign Properties to the Save File Dialog Object
        SaveFileDialog.DefaultExt = FileExt
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = OptionalFilters
        SaveFileDialog.Title = TitleBaras
        'show the Save File Dialog and return the selected file name
        If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            SaveDialogFile = SaveFileDialog.FileName
        Else
            SaveDialogFile = ""
        End If
    End Function
#End Region ' Save File Dialog - Select Export File 

    ''' <summary>
    ''' Picks the application path from the host that matches MyHostType: MyHost1 for ANNUAL,
    ''' MyHost3 for IEL and MyHost2 for every other type. The early Return for ANNUAL means the
    ''' second test only separates IEL from the remaining types.
    ''' </summary>
    Public Function GetApplicationPath() As String
        If MyHostType = ReturnType.ANNUAL Then
            Return MyHost1.ApplicationPath.ToString
        End If

        If MyHostType = ReturnType.IEL Then
            Return MyHost3.ApplicationPath.ToString
        Else
            Return MyHost2.ApplicationPath.ToString
        End If
    End Function

    ''' <summary>
    ''' Opens an empty entry form for the selected form type through OpenaForm. Both OnSaveData and
    ''' OnDeleted are wired to LoadData, so the grid refreshes when the new record is saved or
    ''' removed. A form type value outside the four cases opens nothing.
    ''' </summary>
    Private Function AddBlankPayee()
        ' This runs before the record limit check, so open forms are closed even when the add is
        ' then refused.
        CloseAllOpenedForms(TaxReturn)

        If MyHostType = ReturnType.IEL Then
            ' In IEL mode, adding is blocked once the number of original returns reaches
            ' MAX_RECORDS (249).
            If (From c As dsClientData.tblF4806XGridViewRow In DsClientData.tblF4806XGridView Where c.OrigAmend = 1).Count >= MAX_RECORDS Then
                ' The limit message is shown in Spanish whatever the ENGLanguage setting is.
                MsgBox("Usted ha llegado al máximo de records permitidos.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Aviso al Usuario")
                Exit Function
            End If
        End If

        Select Case cmbFormType.SelectedValue
            Case "2"
                Dim frm As New frmF4806A_v11(TaxReturn)
                AddHandler frm.OnSaveData, AddressOf LoadData
                AddHandler frm.OnDeleted, AddressOf LoadData
                OpenaForm(TaxReturn, frm)

            Case "3"
                Dim frm As New frmF4806B_v11(TaxReturn)
                AddHandler frm.OnSaveData, AddressOf LoadData
                AddHandler frm.OnDeleted, AddressOf LoadData
                OpenaForm(TaxReturn, frm)

            Case "5"
                Dim frm As New frmF4806C_v11(TaxReturn)
                AddHandler frm.OnSaveData, AddressOf LoadData
                AddHandler frm.OnDeleted, AddressOf LoadData
                OpenaForm(TaxReturn, frm)

            Case "X"
                Dim frm As New frmF4806D_v10(TaxReturn)
                AddHandler frm.OnSaveData, AddressOf LoadData
                AddHandler frm.OnDeleted, AddressOf LoadData
                OpenaForm(TaxReturn, frm)

        End Select

    End Function

    Private Sub FromExistingPayeeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddExistingPayee()
    End Sub

    ''' <summary>
    ''' Handles both the menu item and the split button's main face, so a plain click on the button
    ''' also adds a blank return.
    ''' </summary>
    Private Sub BlankReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlankReturnToolStripMenuItem.Click, AddSplitButton1.ButtonClick
        AddBlankPayee()
    End Sub

    ''' <summary>
    ''' This handler is the one wired to the menu item through Handles and calls the same routine as
    ''' FromExistingPayeeToolStripMenuItem_Click.
    ''' </summary>
    Private Sub FromExistingPayeeToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromExistingPayeeToolStripMenuItem.Click
        AddExistingPayee()
    End Sub

    ''' <summary>
    ''' EndEdit commits a pending checkbox edit, so a box the user has just ticked is already seen
    ''' in optSelected. Two confirmations are required before anything is deleted.
    ''' </summary>
    Private Sub DeleteSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectedToolStripMenuItem.Click, DeleteToolStripSplitButton2.ButtonClick
        FormsDataGridView.EndEdit()
        If MsgBox(GetTextLanguage("Are you sure you want to delete the selected Returns?", "¿Esta seguro que quiere eliminar estas planillas?"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost.", "Una vez borradas la información se perderá."), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then

                Dim oProgressBar As New ProgressBar("Deleting Selected Returns", 0, 100, 1)
                Try
                    Dim items_count As Integer = 0
                    ' The maximum is two fixed steps plus one per row. For example, 10 rows give a
                    ' maximum of 12, which the two steps before the loop and the 10 steps inside
                    ' it reach exactly.
                    oProgressBar.progressMax = 2 + FormsDataGridView.RowCount
                    oProgressBar.Show()
                    oProgressBar.IncreaseProgress()

                    TblF4806XTableAdapter.Connection = Connection

                    oProgressBar.IncreaseProgress()
                    For Each row As DataGridViewRow In FormsDataGridView.Rows
                        oProgressBar.IncreaseProgress()
                        ' Each row falls into one case: selected and not e-filed is deleted by its
                        ' F4806XID; selected and e-filed is only counted in the check below;
                        ' unselected is left alone.
                        If FormsDataGridView(optSelected.Index, row.Index).Value And Not FormsDataGridView(EFiled.Index, row.Index).Value Then
                            TblF4806XTableAdapter.DeleteForm(row.Cells(F4806XID.Index).Value)
                        End If

                        If FormsDataGridView(optSelected.Index, row.Index).Value And FormsDataGridView(EFiled.Index, row.Index).Value Then
                            items_count = items_count + 1
                        End If
                    Next
                    oProgressBar.Close()
                    ' Runs after the deletes, so any forms opened on the deleted records are
                    ' closed as well.
                    CloseAllOpenedForms(TaxReturn)
                    ' The warning appears once, however many e-filed rows were skipped.
                    If items_count > 0 Then
                        MsgBox(GetTextLanguage("Some returns could not be deleted because they have been already submited electronically.", "Algunas planillas no pueden ser eliminadas porque las mismas han sido radicadas electrónicamente."), vbInformation, My.Settings.MsgBoxTitle)
                    End If
                Catch ex As Exception
                    oProgressBar.Close()
                    ErrorHandler(ex)
                End Try
            End If
        End If
        ' Sits outside both confirmations and the Try, so the grid is reloaded whether the user
        ' confirmed, cancelled or hit a handled error.
        LoadData()
    End Sub

    ''' <summary>
    ''' Follows the same flow as the delete handler above but removes correction records. It uses a
    ''' locally created tblF4806XCTableAdapter's Delete, and its progress title follows the language
    ''' setting.
    ''' </summary>
    Private Sub btnDeleteCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteCorr.Click
        FormsDataGridView.EndEdit()
        If MsgBox(GetTextLanguage("Are you sure you want to delete the selected Returns?", "¿Esta seguro que quiere eliminar estas planillas?"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borradas la información se perderá."), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then

                Dim oProgressBar As New ProgressBar(GetTextLanguage("Deleting Selected Returns", "Eliminando formularios"), 0, 100, 1)
                Try
                    Dim items_count As Integer = 0
                    oProgressBar.progressMax = 2 + FormsDataGridView.RowCount
                    oProgressBar.Show()
                    oProgressBar.IncreaseProgress()

                    Dim TblF4806XCTableAdapter As New dsClientDataTableAdapters.tblF4806XCTableAdapter

                    TblF4806XCTableAdapter.Connection = Connection

                    oProgressBar.IncreaseProgress()
                    For Each row As DataGridViewRow In FormsDataGridView.Rows
                        oProgressBar.IncreaseProgress()

                        If FormsDataGridView(optSelected.Index, row.Index).Value And Not FormsDataGridView(EFiled.Index, row.Index).Value Then
                            TblF4806XCTableAdapter.Delete(row.Cells(F4806XID.Index).Value)
                        End If

                        If FormsDataGridView(optSelected.Index, row.Index).Value And FormsDataGridView(EFiled.Index, row.Index).Value Then
                            items_count = items_count + 1
                        End If
                    Next
                    oProgressBar.Close()
                    CloseAllOpenedForms(TaxReturn)
                    If items_count > 0 Then
                        MsgBox(GetTextLanguage("Some returns could not be deleted because they have been already submited electronically.", "Algunas planillas no pueden ser eliminadas porque las mismas han sido radicadas electrónicamente."), vbInformation, My.Settings.MsgBoxTitle)
                    End If
                Catch ex As Exception
                    oProgressBar.Close()
                    ErrorHandler(ex)
                End Try
            End If
        End If
        LoadData()
    End Sub

    ''' <summary>
    ''' Shows a success message only when both the form-specific check and the basic information
    ''' check pass. Because And does not short-circuit, both validations run even when the first one
    ''' fails. When a check fails, this handler shows nothing.
    ''' </summary>
    Private Sub ValidateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidateToolStripMenuItem.Click
        Dim objElectronic As New ElectronicFiling(TaxReturn)

        Select Case cmbFormType.SelectedValue
            Case "2"
                If objElectronic.ValidF4806A And objElectronic.ValidBasicInformation Then
                    MsgBox("There were no error founds on your 480.6A.", vbInformation, My.Settings.MsgBoxTitle)
                End If

            Case "3"
                If objElectronic.ValidF4806B And objElectronic.ValidBasicInformation Then
                    MsgBox("There were no error founds on your 480.6B.", vbInformation, My.Settings.MsgBoxTitle)
                End If

            Case "5"
                If objElectronic.ValidF4806C And objElectronic.ValidBasicInformation Then
                    MsgBox("There were no error founds on your 480.6C.", vbInformation, My.Settings.MsgBoxTitle)
                End If

            Case "X"
                If objElectronic.ValidF4806D And objElectronic.ValidBasicInformation Then
                    MsgBox("There were no error founds on your 480.6D.", vbInformation, My.Settings.MsgBoxTitle)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Shows the control numbers dialog modally for the current form type.
    ''' </summary>
    Private Sub ControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlNumbersToolStripMenuItem.Click
        Dim frm As New frmControlNumbers(TaxReturn, cmbFormType.SelectedValue)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' After one confirmation, resets control numbers in two places: tblF4806X, scoped by the form
    ''' type value and EntityID, and tblControlNumbers, scoped by the form name.
    ''' </summary>
    Private Sub ResetControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetControlNumbersToolStripMenuItem.Click
        If MsgBox("Are you sure you want to Reset Control Numbers  for all Returns?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            CloseAllOpenedForms(TaxReturn)
            Try
                Dim TblF4806XTableAdapter As New dsClientDataTableAdapters.tblF4806XTableAdapter
                TblF4806XTableAdapter.Connection = Connection
                Dim TblControlNumbersTableAdapter As New dsClientDataTableAdapters.tblControlNumbersTableAdapter
                TblControlNumbersTableAdapter.Connection = Connection

                Dim vblFormID As String = ""
                ' Maps the form type code to the form name used by tblControlNumbers; for example,
                ' "3" becomes "480.6B". Any other value leaves vblFormID empty.
                Select Case cmbFormType.SelectedValue
                    Case "2"
                        vblFormID = "480.6A"

                    Case "3"
                        vblFormID = "480.6B"

                    Case "5"
                        vblFormID = "480.6C"

                    Case "X"
                        vblFormID = "480.6D"
                End Select
                ' The returns are reset first and the control number table second. An exception in
                ' either step goes to ErrorHandler and skips the success message.
                TblF4806XTableAdapter.ResetControlNumbers(cmbFormType.SelectedValue, EntityID)
                TblControlNumbersTableAdapter.ResetControlNumbers(vblFormID)

                MsgBox("Control Numbers were successfuly reseted.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            Catch ex As Exception
                ErrorHandler(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The ElectronicFiling object is built before open forms are closed. The dialog's four
    ''' checkboxes choose which of the A to D forms are included. Nothing happens when the dialog is
    ''' not confirmed, and a False result from CreateDisk is reported as a cancellation.
    ''' </summary>
    Private Sub ElectronicTransferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElectronicTransferToolStripMenuItem.Click
        Dim objElectronic As New ElectronicFiling(TaxReturn)
        Dim frm As New frmElectronicFiling()
        CloseAllOpenedForms(TaxReturn)
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'Electronic filing
            If Not objElectronic.CreateDisk(frm.chk4806A.Checked, frm.chk4806B.Checked, frm.chk4806C.Checked, frm.chk4806D.Checked) Then
                MsgBox("Electronic Filing has been canceled", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the export dialog for the current return modally.
    ''' </summary>
    Private Sub ExportToExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToExcelToolStripMenuItem.Click
        Dim frm As New frmExport(TaxReturn)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a preview of an empty template for the selected form type. Outside ANNUAL mode the
    ''' templates sit directly under ApplicationPath.
    ''' </summary>
    Private Sub PrintBlankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBlankToolStripMenuItem.Click
        Dim template_path As String
        If MyHostType = ReturnType.ANNUAL Then
            ' Only the last "ANN" in the path is swapped. For example, C:\App\ANN becomes
            ' C:\App\INFO\Templates.
            template_path = VALRENO.Utilities.Functions.ReplaceLastANN(ApplicationPath, "INFO") & "\Templates"
        Else
            template_path = ApplicationPath & "\Templates"
        End If

        Dim new_doc1 As New PDFClass.PrintDocumentInfo
        ' A DataTable with no columns and a single empty row gives the PDF manager one record that
        ' carries no values.
        new_doc1.data = New DataTable
        new_doc1.data.Rows.Add(new_doc1.data.NewRow)
        ' A plain value and its "c" counterpart pick the same template. Any other value leaves the
        ' template unset.
        Select Case cmbFormType.SelectedValue
            Case "2", "2c"
                new_doc1.template = template_path & "\F4806A_TQ.pdf"

            Case "3", "3c"
                new_doc1.template = template_path & "\F4806B_TQ.pdf"

            Case "5", "5c"
                new_doc1.template = template_path & "\F4806C_TQ.pdf"

            Case "X", "Xc"
                new_doc1.template = template_path & "\F4806D_TQ.pdf"
        End Select

        Dim pdfManager1 As New PDFClass.PDFManager

        pdfManager1.AddDocument(new_doc1)

        ' Errors are read from returnedException rather than caught. The check is made after
        ' AddDocument and again after Preview, and Preview still runs when AddDocument reported an
        ' error.
        If Not pdfManager1.returnedException Is Nothing Then
            ErrorHandler(pdfManager1.returnedException)
        End If

        pdfManager1.Preview()
        If Not pdfManager1.returnedException Is Nothing Then
            ErrorHandler(pdfManager1.returnedException)
        End If
    End Sub

    ''' <summary>
    ''' Wired to three print menu items. It copies the report row of each checked grid row into a
    ''' fresh dataset, orders them by the saved sort settings, adds the entity's basic information
    ''' and hands the result to Printpdf.PrintPayersCopy with the form type.
    ''' </summary>
    Private Sub PrintPayerCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPayersCopyToolStripMenuItem.Click, PrintPayerCopyToolStripMenuItem.Click, PrintEmployersCopyToolStripMenuItem.Click
        FormsDataGridView.EndEdit()
        Dim oProgressBar As New ProgressBar(GetTextLanguage("Preparing for Print", "Preparando para impresión."), 0, 100, 1)
        ' The maximum is five fixed steps plus one per row. The last two fixed steps are reached
        ' only when at least one row is checked.
        oProgressBar.progressMax = 5 + FormsDataGridView.Rows.Count
        oProgressBar.Show()
        Try

        Dim objManager As New Printpdf

        Dim ds As New dsClientData
        ' Turning constraints off lets ImportRow and ReadXml copy rows into the typed tables
        ' without raising constraint errors.
        ds.EnforceConstraints = False
        Dim count_checked As Integer = 0
        oProgressBar.IncreaseProgress()

        Dim tblF4806X_rptTableAdapter As New dsClientDataTableAdapters.tblF4806X_rptTableAdapter
        tblF4806X_rptTableAdapter.Connection = Connection
        oProgressBar.IncreaseProgress()
        'Fill the dataSet whit all the W2 selected
        For Each row As DataGridViewRow In FormsDataGridView.Rows
            oProgressBar.IncreaseProgress()
            If row.Cells(optSelected.Index).Value Then
                ' The four base codes load the original return by ID. Any other form type value
                ' loads through FillCorrByFormID instead.
                If cmbFormType.SelectedValue = "2" Or cmbFormType.SelectedValue = "3" Or cmbFormType.SelectedValue = "5" Or cmbFormType.SelectedValue = "X" Then
                    tblF4806X_rptTableAdapter.FillByFormID(DsClientData.tblF4806X_rpt, row.Cells(F4806XID.Index).Value)
                Else
                    tblF4806X_rptTableAdapter.FillCorrByFormID(DsClientData.tblF4806X_rpt, row.Cells(F4806XID.Index).Value)
                End If
                ' Outside IEL mode, EFiled is set to True on the row in the shared DsClientData
                ' table before that row is copied into ds.
                If Not MyHostType = ReturnType.IEL Then
                    DsClientData.tblF4806X_rpt(0).EFiled = True
                End If
                ' Only the first row of tblF4806X_rpt is copied, so each checked form adds exactly
                ' one row to ds.
                ds.tblF4806X_rpt.ImportRow(DsClientData.tblF4806X_rpt.Rows(0))
                count_checked = count_checked + 1
            End If
        Next
        oProgressBar.IncreaseProgress()
        If count_checked > 0 Then
            'I need to order the information selectio on the dataGridview to a DataView object.
            Dim dV As New DataView(ds.tblF4806X_rpt)
            ' OleDb binds "?" placeholders by position, so only the order of the parameters
            ' matters, not the name given to AddWithValue.
            Dim Adp As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Connection)
            ' The form's name ("480.6A" for 480.6A and its corrections), under which the settings save the sort and the payee's copy reads it.
            Adp.SelectCommand.Parameters.AddWithValue("TableName", Strings.Left(cmbFormType.Text, 6))

            Dim SortText As String = ""
            ' Cleared before Fill so settings from an earlier print are not mixed in.
            DsClientData.tblSortSettings.Clear()
            Adp.Fill(DsClientData.tblSortSettings)
            oProgressBar.IncreaseProgress()
            ' When no sort settings exist, the view is sorted by social security number.
            If DsClientData.tblSortSettings.Rows.Count > 0 Then

                ' Joins the FieldName of each settings row, already ordered by SortOrder. For
                ' example, rows "LastName" and "FirstName" give "LastName, FirstName, ", and the
                ' trailing ", " is then cut to "LastName, FirstName". Each name must be a column
                ' of tblF4806X_rpt, or setting Sort throws into the outer Catch.
                For Each col As dsClientData.tblSortSettingsRow In DsClientData.tblSortSettings.Rows
                    SortText = SortText & col.FieldName & ", "
                Next
                SortText = SortText.Substring(0, SortText.Length - 2)
                dV.Sort = SortText
            Else
                SortText = "SocialSecurityNo"
                dV.Sort = SortText
            End If
            Dim TotableDT As DataTable = Nothing
            Dim sortedWritten As Boolean = False
            Try
                ' ToTable produces the rows in view order, and the XML round trip reloads
                ' ds.tblF4806X_rpt in that order. sortedWritten records whether the file was
                ' actually written.
                TotableDT = dV.ToTable
                TotableDT.WriteXml(ApplicationDataPath & "\tmpxml.xml")
                sortedWritten = True
            Catch ex As Exception
                'The unsorted rows are kept and printing continues
                ErrorHandler(ex)
            End Try

            If sortedWritten Then
                ' Cleared first so the reload replaces the unsorted rows instead of adding to
                ' them.
                ds.tblF4806X_rpt.Clear()
                Try
                    ds.tblF4806X_rpt.ReadXml(ApplicationDataPath & "\tmpxml.xml")
                Catch
                    'The sorted rows are taken from the in-memory copy instead
                    ds.tblF4806X_rpt.Clear()
                    For Each sortedRow As DataRow In TotableDT.Rows
                        ds.tblF4806X_rpt.ImportRow(sortedRow)
                    Next
                End Try
            End If
            ' A failure to delete the temporary file is ignored and printing continues.
            Try
                IO.File.Delete(ApplicationDataPath & "\tmpxml.xml")
            Catch
                'nothing to do just continue
            End Try
            Dim tblBasicInfoTableAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            tblBasicInfoTableAdapter.Connection = Connection
            ' Loads the basic information for the current EntityID into the same dataset that is
            ' passed to PrintPayersCopy.
            tblBasicInfoTableAdapter.Fill(ds.tblBasicInfo, EntityID)
            'Call the print method whit the tblF4806X_rpt
            objManager.PrintPayersCopy(ds, cmbFormType.SelectedValue)
            oProgressBar.IncreaseProgress()
            oProgressBar.Close()

        Else
            oProgressBar.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma a imprimir."), MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If
        Catch
            oProgressBar.Close()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Shows the settings dialog modally for the current form type.
    ''' </summary>
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Dim frm As New frmSettings(TaxReturn, cmbFormType.SelectedValue)
        frm.ShowDialog()
    End Sub

End Class
