' Handles the navigation control's menu, toolbar and grid events for F499R-2/W-2 returns:
' previewing a blank form, deleting ticked or blank returns, printing ticked returns, writing the
' Excel import template, importing payee rows from a text file, opening a return from the grid and
' filtering the grid as the user types. The handlers share the control's DsClientData dataset,
' Connection, EntityID, TaxReturn and MyHostType, which picks the template folder, the delete path
' and the import schema routine. Ticks are read from the IsSelected column of tblF499R2W2GridView,
' so handlers that use them call EndEdit on the grid first. The delete, batch-import and add-payee
' paths end by calling LoadData.
Imports System.Windows.Forms
Imports System.IO
Imports VALRENO.Utilities
Imports VALRENO.Utilities.PDFClass
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

#Region "Form Section"

    ''' <summary>
    ''' Gives the PDF manager the Copy B/C template with a single empty row and opens a preview, so
    ''' the form is shown with no return data behind it.
    ''' </summary>
    Private Sub PrintBlankReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBlankReturnToolStripMenuItem.Click

        Dim templatePath As String

        ' Each host type keeps its ApplicationPath on a different host object, and the Templates
        ' folder is looked up under that path.
        If MyHostType = ReturnType.PARENT Then
            templatePath = MyHost2.ApplicationPath.ToString & "\Templates"
        Else
            If MyHostType = ReturnType.IEL Then
                templatePath = MyHost3.ApplicationPath.ToString & "\Templates"
            Else
                ' ANNUAL reads templates from the path with its last "ANN" replaced by "PAY".
                templatePath = VALRENO.Utilities.Functions.ReplaceLastANN(MyHost1.ApplicationPath.ToString, "PAY") & "\Templates"
            End If
        End If

        Dim d As New PrintDocumentInfo()
        d.data = New DataTable()
        ' The table has no columns; the one blank row is added so the document has exactly one
        ' record.
        d.data.Rows.Add(d.data.NewRow())

        d.template = templatePath & "\F499W2_rev07_CopyBC.pdf"

        Dim pdfmgr As New PDFManager()
        pdfmgr.AddDocument(d)

        ' returnedException is checked after AddDocument and again after Preview; an error from
        ' AddDocument is reported but Preview is still called.
        If Not IsNothing(pdfmgr.returnedException) Then
            MyErrorHandler(pdfmgr.returnedException)
        End If

        pdfmgr.Preview()

        If Not IsNothing(pdfmgr.returnedException) Then
            MyErrorHandler(pdfmgr.returnedException)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the ticked returns after two confirmations, showing progress, and reloads the grid
    ''' at the end whether or not the user confirmed.
    ''' </summary>
    Private Sub DeleteSelectedFormsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectedFormsToolStripMenuItem.Click, DeleteToolStripDropDownButton.ButtonClick
        ' Commits a pending checkbox edit so the last tick reaches IsSelected before the loop
        ' reads it.
        FormsDataGridView.EndEdit()
        If MsgBox("Are you sure you want to delete the selected F499R-2/W-2 Returns?", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), My.MySettings.Default.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox("Once you delete this Return all information will be lost. Do you want to continue?", CType(MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, MsgBoxStyle), My.MySettings.Default.MsgBoxTitle) = MsgBoxResult.Ok Then
                Dim progressBar As New VALRENO.Utilities.ProgressBar("Deleting Selected Returns", 0, 100, 1)
                Try
                    If MyHostType = ReturnType.IEL Then
                        MsgBox("Solo las formas que no han sido radicadas serán eliminadas.", MsgBoxStyle.Exclamation, My.MySettings.Default.MsgBoxTitle)
                    End If
                    ' The maximum is two setup steps plus one per grid row; with 10 rows it is 12.
                    progressBar.progressMax = 2 + Me.FormsDataGridView.RowCount
                    progressBar.Show()
                    progressBar.IncreaseProgress()

                    Me.TblF499R2W2TableAdapter.Connection = Connection
                    progressBar.IncreaseProgress()
                    ' Walks the dataset table rather than the visible grid rows, so a ticked row
                    ' hidden by the search filter is still processed.
                    For Each rowGrid As DsClientData.tblF499R2W2GridViewRow In Me.DsClientData.tblF499R2W2GridView

                        progressBar.IncreaseProgress()
                        If rowGrid.IsSelected = True Then
                            ' ANNUAL deletes the employee by ID. IEL deletes the form through
                            ' DeleteFormNotEFiled and, when that deleted it, its employee by ID.
                            ' Every other type deletes only the form.
                            If MyHostType = ReturnType.ANNUAL Then
                                Dim tblEmployees As New dsClientDataTableAdapters.tblEmployeesTableAdapter()
                                tblEmployees.Connection = Connection
                                tblEmployees.DeleteByEmployeeID(rowGrid.F499R2W2EmployeeID)
                            ElseIf MyHostType = ReturnType.IEL Then
                                ' An e-filed form is kept (no row deleted), and so is its employee.
                                If Me.TblF499R2W2TableAdapter.DeleteFormNotEFiled(rowGrid.F499R2W2ID, False) > 0 Then
                                    Dim tblEmployees As New dsClientDataTableAdapters.tblEmployeesTableAdapter()
                                    tblEmployees.Connection = Connection
                                    tblEmployees.DeleteByEmployeeID(rowGrid.F499R2W2EmployeeID)
                                End If
                            Else
                                Dim table As New dsClientDataTableAdapters.tblF499R2W2TableAdapter()
                                table.Connection = Connection
                                table.DeleteForm(rowGrid.F499R2W2ID)
                            End If
                        End If
                    Next

                    ' Closed on both paths; when an exception stops the loop partway, rows deleted
                    ' before it are not restored here.
                    progressBar.Close()
                Catch ex As Exception
                    progressBar.Close()
                    MyErrorHandler(ex)
                End Try
            End If
        End If
        ' Runs even when either confirmation is declined.
        LoadData()
    End Sub

    ''' <summary>
    ''' Loads the entity's blank returns into the shared tblF499R2W2 table through FillBlanks, then
    ''' deletes each one by ID after two confirmations.
    ''' </summary>
    Private Sub DeleteBlankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBlankToolStripMenuItem.Click
        If MsgBox("Are you sure you want to delete All Blanks F499R-2/W-2 Returns?", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), My.MySettings.Default.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox("Once you delete this Return all information will be lost. Do you want to continue?", CType(MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, MsgBoxStyle), My.MySettings.Default.MsgBoxTitle) = MsgBoxResult.Ok Then

                Me.TblF499R2W2TableAdapter.Connection = Connection
                ' FillBlanks runs outside the Try block, so an exception from it leaves the
                ' handler without reaching MyErrorHandler or LoadData.
                Me.TblF499R2W2TableAdapter.FillBlanks(DsClientData.tblF499R2W2, EntityID)
                Dim progressBar As New VALRENO.Utilities.ProgressBar("Deleting Blanks Returns", 0, 100, 1)
                Try
                    ' One step per blank row plus two; three blanks give a maximum of 5.
                    progressBar.progressMax = 2 + Me.DsClientData.tblF499R2W2.Rows.Count
                    progressBar.Show()
                    progressBar.IncreaseProgress()
                    For Each theRow As DsClientData.tblF499R2W2Row In Me.DsClientData.tblF499R2W2.Rows

                        progressBar.IncreaseProgress()

                        Me.TblF499R2W2TableAdapter.DeleteForm(theRow.F499R2W2ID)

                    Next

                    progressBar.Close()
                Catch ex As Exception
                    progressBar.Close()
                    MyErrorHandler(ex)
                End Try
            End If
        End If
        LoadData()
    End Sub

    ''' <summary>
    ''' Shows the batch import dialog modally and reloads the grid once it closes, whatever the
    ''' dialog returned.
    ''' </summary>
    Private Sub BatchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchToolStripMenuItem.Click
        Dim f1 As New frmImportBatch(TaxReturn)
        f1.ShowDialog()
        LoadData()
    End Sub

    Private Sub SettingsToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripButton.Click
        Dim f1 As New frmSettings(TaxReturn)
        f1.ShowDialog()
    End Sub

#End Region

#Region "Control Numbers Section"

    Private Sub ControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlNumbersToolStripMenuItem.Click
        Dim f1 As New frmControlNumbers(TaxReturn)
        f1.ShowDialog()
    End Sub

#End Region

#Region "Import Section"

    ''' <summary>
    ''' Writes the embedded Excel import template to the path the user picks; it imports nothing,
    ''' and WriteAllBytes with append False replaces an existing file.
    ''' </summary>
    Private Sub ImportLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportLayoutToolStripMenuItem.Click
        Dim mark As String = ""
        Dim SaveDialog As New SaveFileDialog

        SaveDialog.DefaultExt = ".xls"
        SaveDialog.Filter = ""
        SaveDialog.CheckPathExists = True
        SaveDialog.Filter = "Excel File (*.xls)|*.xls"
        SaveDialog.Title = "Generate Excel Template"

        If SaveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Computer.FileSystem.WriteAllBytes(SaveDialog.FileName, My.Resources.import_499r2w2_rev20071212, False)
        End If
    End Sub

#End Region

#Region "Assign Control Numbers"

    ''' <summary>
    ''' Control numbers are assigned only when ValidateW2 passes; a failed validation and an
    ''' unsuccessful assignment both show the same cancelled message.
    ''' </summary>
    Private Sub AssignControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssignControlNumbersToolStripMenuItem.Click
        Dim et As New ElectronicFiling(TaxReturn)
        Dim ctrlNum As New ControlNumbers(TaxReturn)
        If et.ValidateW2 Then
            If ctrlNum.AssignControlNumbers() Then
                MsgBox("Control Numbers Assigned Successfuly", MsgBoxStyle.Information, My.MySettings.Default.MsgBoxTitle)
            Else
                MsgBox("Assign Control Numbers Cancelled.", MsgBoxStyle.Critical, My.MySettings.Default.MsgBoxTitle)
            End If
        Else
            MsgBox("Assign Control Numbers Cancelled.", MsgBoxStyle.Critical, My.MySettings.Default.MsgBoxTitle)
        End If
    End Sub

#End Region

#Region "Print"

    ''' <summary>
    ''' Copies the report row of each ticked return into a separate dataset, reorders it by the
    ''' saved sort settings, adds the entity's basic info and hands it to Printpdf.Print.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.FormsDataGridView.EndEdit()
        Dim progressBar As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        progressBar.progressMax = 5 + Me.FormsDataGridView.Rows.Count
        progressBar.Show()
        Dim newPrint As New Printpdf
        Dim TempDS As New dsClientData
        ' With EnforceConstraints off, rows imported into TempDS are not checked against the keys
        ' or relations the dataset defines.
        TempDS.EnforceConstraints = False
        Dim SelectedCount As Integer = 0

        progressBar.IncreaseProgress()

        Dim tblRpt499 As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter()
        tblRpt499.Connection = Connection

        progressBar.IncreaseProgress()

        For Each rowGrid As DsClientData.tblF499R2W2GridViewRow In Me.DsClientData.tblF499R2W2GridView
            progressBar.IncreaseProgress()
            If rowGrid.IsSelected = True Then
                ' FillbyForm loads one form's report data into the shared tblRptF499R2W2, and only
                ' Rows(0) is copied; this relies on that form's row being first, and an empty
                ' result makes Rows(0) throw.
                tblRpt499.FillbyForm(Me.DsClientData.tblRptF499R2W2, rowGrid.F499R2W2ID)
                TempDS.tblRptF499R2W2.ImportRow(Me.DsClientData.tblRptF499R2W2.Rows(0))
                SelectedCount += 1
            End If
        Next

        progressBar.IncreaseProgress()

        ' With nothing ticked, the progress bar is closed and the user is asked to tick at least
        ' one form.
        If SelectedCount > 0 Then

            '================ check for sort settings ================

            Dim view As New DataView(TempDS.tblRptF499R2W2)
            ' Sort fields come from the tblSortSettings rows whose TableName matches tblF499R2W2's
            ' table name, taken in SortOrder order.
            Dim sortAdapter As New OleDb.OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & Me.DsClientData.tblF499R2W2.TableName & "' ORDER BY SortOrder", Me.Connection)
            Dim sortByField As String = ""

            Me.DsClientData.tblSortSettings.Clear()
            sortAdapter.Fill(Me.DsClientData.tblSortSettings)

            progressBar.IncreaseProgress()

            ' view.Sort is set only when at least one setting row exists.
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each settingRow As DsClientData.tblSortSettingsRow In Me.DsClientData.tblSortSettings.Rows
                    sortByField = sortByField & settingRow.FieldName & ", "
                Next
                ' Drops the trailing separator: fields A then B build "A, B, ", which ends as "A,
                ' B" and becomes the DataView sort string.
                sortByField = sortByField.Substring(0, sortByField.Length - 2)
                view.Sort = sortByField
            Else
                sortByField = "SocialSecurityNo"
            End If

            '================ sort given data ================
            Try
                ' The sort is made concrete by a round trip through a fixed temp file: ToTable
                ' copies the rows in view order, the table is cleared and re-read from the file,
                ' then the file is deleted. Each step swallows its own exceptions and carries on.
                view.ToTable.WriteXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            TempDS.tblRptF499R2W2.Clear()

            Try
                TempDS.tblRptF499R2W2.ReadXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            Try
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            Dim tblInfo As New dsClientDataTableAdapters.tblBasicInfoTableAdapter()
            tblInfo.Connection = Connection
            ' Basic info for the current EntityID is loaded into the same TempDS, so the printer
            ' receives the return rows and the entity data in one dataset.
            tblInfo.Fill(TempDS.tblBasicInfo, Me.EntityID)

            newPrint.Print(TempDS, Me.TaxReturn)
            progressBar.IncreaseProgress()
            progressBar.Close()
        Else
            progressBar.Close()
            MsgBox("Please select at least one form to print", MsgBoxStyle.Critical, My.MySettings.Default.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' Flips a stored flag rather than reading the cells, so clicks alternate between ticking and
    ''' clearing every row: the first click ticks all, the next clears all, regardless of ticks made
    ''' by hand in between.
    ''' </summary>
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        selectAllRecords = Not selectAllRecords
        For Each row As DataGridViewRow In Me.FormsDataGridView.Rows
            row.Cells(Me.optSelected.Index).Value = selectAllRecords
        Next
    End Sub

    ''' <summary>
    ''' Reads a delimited text file through the Jet OLE DB text driver, where the connection's Data
    ''' Source is the file's folder and the file name serves as the table name.
    ''' </summary>
    Private Sub TexttxtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexttxtToolStripMenuItem.Click
        Dim OpenDialog As New OpenFileDialog

        OpenDialog.CheckFileExists = True
        OpenDialog.CheckPathExists = True
        OpenDialog.DefaultExt = ".txt"
        OpenDialog.Filter = "Text File (*.txt)|*.txt"
        OpenDialog.Multiselect = False
        OpenDialog.Title = "Import from Text"
        OpenDialog.ValidateNames = True

        If OpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ImportDS As New dsImport
            Dim Rows As Integer
            ' This local Connection hides the control's Connection inside this block, so the
            ' import reads from the file's folder, not the client database.
            Dim Connection As New OleDb.OleDbConnection

            Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.GetDirectoryName(OpenDialog.FileName) & ";Extended Properties=""text;HDR=Yes;"";"

            Connection.Open()
            If MyHostType = ReturnType.IEL Then
                ' IEL and the other host types use different schema routines; both run after the
                ' connection opens and before the Select reads the file.
                CreateSchemaFileIEL(False, Path.GetDirectoryName(OpenDialog.FileName), Path.GetFileName(OpenDialog.FileName))
            Else
                CreateSchemaFile(False, Path.GetDirectoryName(OpenDialog.FileName), Path.GetFileName(OpenDialog.FileName))
            End If
            Dim Command As New OleDb.OleDbCommand("Select * From [" & Path.GetFileName(OpenDialog.FileName) & "]", Connection)

            Dim DataAdapter As New OleDb.OleDbDataAdapter
            DataAdapter.SelectCommand = Command
            DataAdapter.Fill(ImportDS.F499R2W2ImportLayout)

            Rows = ImportDS.F499R2W2ImportLayout.Rows.Count

            ' Only a non-empty result goes on to ProcessPayeeImportData, tagged as an Other
            ' source; an empty file gets a warning instead.
            If Rows > 0 Then
                ProcessPayeeImportData(ImportDS.F499R2W2ImportLayout, ImportSourceEnum.Other)
            Else
                MsgBox("There is no information for import.", MsgBoxStyle.Exclamation, "Warning")
            End If
        End If
    End Sub

#End Region

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        LoadData()
    End Sub

#Region "Add Payee"

    ''' <summary>
    ''' Closes this return's open forms before showing the employee picker, and reloads the grid
    ''' only when the picker returns OK.
    ''' </summary>
    Private Sub AddExistingPayee()
        CloseOpenedForms(TaxReturn)
        Dim frm1 As New frmEmployeeSelect(TaxReturn)
        If frm1.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadData()
        End If
    End Sub

#End Region

    Private Sub Print_BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_BC.Click
        PrintBC()
    End Sub

    Private Sub Print_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_D.Click
        PrintD()
    End Sub

    Private Sub Print_Original_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_Original.Click
        PrintOrig()
    End Sub

    ''' <summary>
    ''' Same steps as btnPrint_Click, but the output goes to PrintMivolin.
    ''' </summary>
    Private Sub PrintLegalPageBAndCCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintLegalPageBAndCCopyToolStripMenuItem.Click
        Me.FormsDataGridView.EndEdit()
        Dim progressBar As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        progressBar.progressMax = 5 + Me.FormsDataGridView.Rows.Count
        progressBar.Show()
        Dim newPrint As New Printpdf
        Dim TempDS As New dsClientData
        TempDS.EnforceConstraints = False
        Dim SelectedCount As Integer = 0

        progressBar.IncreaseProgress()

        Dim tblRpt499 As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter()
        tblRpt499.Connection = Connection

        progressBar.IncreaseProgress()

        For Each rowGrid As DsClientData.tblF499R2W2GridViewRow In Me.DsClientData.tblF499R2W2GridView
            progressBar.IncreaseProgress()
            If rowGrid.IsSelected = True Then
                tblRpt499.FillbyForm(Me.DsClientData.tblRptF499R2W2, rowGrid.F499R2W2ID)
                TempDS.tblRptF499R2W2.ImportRow(Me.DsClientData.tblRptF499R2W2.Rows(0))
                SelectedCount += 1
            End If
        Next

        progressBar.IncreaseProgress()

        If SelectedCount > 0 Then

            '================ check for sort settings ================

            Dim view As New DataView(TempDS.tblRptF499R2W2)
            Dim sortAdapter As New OleDb.OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & Me.DsClientData.tblF499R2W2.TableName & "' ORDER BY SortOrder", Me.Connection)
            Dim sortByField As String = ""

            Me.DsClientData.tblSortSettings.Clear()
            sortAdapter.Fill(Me.DsClientData.tblSortSettings)

            progressBar.IncreaseProgress()

            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each settingRow As DsClientData.tblSortSettingsRow In Me.DsClientData.tblSortSettings.Rows
                    sortByField = sortByField & settingRow.FieldName & ", "
                Next
                sortByField = sortByField.Substring(0, sortByField.Length - 2)
                view.Sort = sortByField
            Else
                sortByField = "SocialSecurityNo"
            End If

            '================ sort given data ================
            Try
                view.ToTable.WriteXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            TempDS.tblRptF499R2W2.Clear()

            Try
                TempDS.tblRptF499R2W2.ReadXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            Try
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            Dim tblInfo As New dsClientDataTableAdapters.tblBasicInfoTableAdapter()
            tblInfo.Connection = Connection
            tblInfo.Fill(TempDS.tblBasicInfo, Me.EntityID)

            ' PrintMivolin takes only the dataset, while Print also receives TaxReturn.
            newPrint.PrintMivolin(TempDS)
            progressBar.IncreaseProgress()
            progressBar.Close()
        Else
            progressBar.Close()
            MsgBox("Please select at least one form to print", MsgBoxStyle.Critical, My.MySettings.Default.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' Clicking the social security cell opens the current return. If exactly one frmF499W2_rev11
    ''' is hosted, it is reused; with none or several, all open forms are closed and a new one is
    ''' opened.
    ''' </summary>
    Private Sub FormsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FormsDataGridView.CellContentClick
        Dim count As Integer = 0
        Dim frmf499 As frmF499W2_rev11 = Nothing
        If e.RowIndex >= 0 Then
            If e.ColumnIndex = SocialSecurityNo.Index Then
                ' The row is taken from the binding source's Current item, not from e.RowIndex.
                Dim selectedRow As DsClientData.tblF499R2W2GridViewRow = CType(CType(Me.TblF499R2W2GridViewBindingSource.Current, System.Data.DataRowView).Row, DsClientData.tblF499R2W2GridViewRow)
                For Each uc As UserControl In MyTaxReturnContainer(TaxReturn).Controls
                    If TypeOf uc Is frmF499W2_rev11 Then
                        count += 1
                        frmf499 = CType(uc, frmF499W2_rev11)
                    End If
                Next
                If count = 1 Then
                    ' If the open form already shows this return, nothing happens; if CloseForm
                    ' returns False, the form keeps its current return.
                    If frmf499.theF499R2W2ID <> selectedRow.F499R2W2ID Then
                        If frmf499.CloseForm = True Then
                            frmf499.ReloadData(selectedRow.F499R2W2ID)
                        End If
                    End If
                Else
                    CloseOpenedForms(TaxReturn)
                    Dim frmnew As New frmF499W2_rev11(TaxReturn, selectedRow.F499R2W2ID)
                    ' Deleting from the new form then runs LoadData, so the grid refreshes.
                    AddHandler frmnew.OnDeleted, AddressOf LoadData
                    OpenaForm(TaxReturn, frmnew)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the binding source filter on every key release; an empty box sets Filter to
    ''' Nothing, which shows all rows.
    ''' </summary>
    Private Sub EmployeeSearchTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EmployeeSearchTextBox.KeyUp
        ' The empty table is created only to read its column names for the filter text.
        Dim view As New DsClientData.tblF499R2W2GridViewDataTable
        Dim filter As String = Nothing

        If Me.EmployeeSearchTextBox.TextLength > 0 Then
            Dim result As Integer
            ' Single quotes are doubled so the text stays inside the filter's string literals, and
            ' *, %, [ and ] are bracketed so they match as typed.
            Dim searchText As String = VALRENO.Utilities.Functions.EscapeLikeValue(Me.EmployeeSearchTextBox.Text)
            ' Text that Integer.TryParse accepts is matched as a social security prefix or
            ' anywhere in the employee number: "123" gives an SSN LIKE '123*' OR an employee
            ' number LIKE '*123*'. Any other text is matched anywhere in the complete name or the
            ' employee number. A digit string above 2147483647 fails the parse and so takes the
            ' name search.
            Dim isNumeric As Boolean = Integer.TryParse(Me.EmployeeSearchTextBox.Text, result)
            If isNumeric Then
                filter = view.SocialSecurityNoColumn.ColumnName & " LIKE '" _
                    & searchText & "*" & "' OR " _
                    & view.EmployeeNumberColumn.ColumnName & " LIKE '*" _
                    & searchText & "*" & "'"

            Else
                filter = view.CompleteNameColumn.ColumnName & " LIKE '*" _
                    & searchText & "*" & "' OR " _
                    & view.EmployeeNumberColumn.ColumnName & " LIKE '*" _
                    & searchText & "*" & "'"
            End If
        End If

        Me.TblF499R2W2GridViewBindingSource.Filter = filter
    End Sub
End Class
