' Shows the 480.7C forms of one entity in a grid and runs the actions on them: adding, opening,
' deleting, importing from Excel or fixed-width text, exporting to Excel, printing, validating and
' handling control numbers. The constructor takes the connection and entity ID from the tax return
' according to the host type, seeds the form-type combo's table and calls LoadData. LoadData
' refills the grid with both original and correction rows, and most actions call it again once
' they change data. The combo's value, Y for originals or Yc for corrections, sets the OrigAmend
' filter (1 or 2) and picks which fill, delete and editor each action uses. Editor forms opened
' from here raise OnSaveData and OnDeleted, and both are wired back to LoadData.
Imports System.Globalization
Imports System.Data.Common

Partial Public Class NavigationControl
    ''' <summary>
    ''' Held as Object and cast to AnnualTaxReturn, InformativeTaxReturn or IELTaxReturn according
    ''' to MyHostType; it is passed unchanged to every child form and helper opened from this
    ''' control.
    ''' </summary>
    Private TaxReturn As Object
    ''' <summary>
    ''' Taken from the tax return's FileConnection; each table adapter and the sort-settings query
    ''' are pointed at this connection before they run.
    ''' </summary>
    Private Connection As OleDb.OleDbConnection
    ''' <summary>
    ''' The key every Fill, FillCorr, FillBlanks and reset call filters by, so the grid only ever
    ''' holds this entity's forms.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' Toggled by btnSelectAll; starting at False means the first click checks every row and the
    ''' next one clears them.
    ''' </summary>
    Private selectAllRecords As Boolean = False
    Private cls As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Read by GetTextLanguage and by the Load handler to choose English or Spanish text.
    ''' </summary>
    Private ENGLanguage As Boolean = False
    ''' <summary>
    ''' AddNewPayee compares the count of original rows with &gt;=, so with 248 originals one more
    ''' can be added, and with 249 the add is refused. Only IEL hosts enforce it.
    ''' </summary>
    Private Const MAX_RECORDS As Integer = 249

    ''' <summary>
    ''' Passed to ProcessImportData so it can tell rows read from an Excel sheet from rows read
    ''' through the text driver.
    ''' </summary>
    Private Enum ImportSourceEnum
        Excel
        Other
    End Enum

    ''' <summary>
    ''' Builds the control for one tax return: picks the connection, entity and host event by host
    ''' type, seeds the combo's form types and loads the grid.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The print split button starts hidden and is shown in the IEL and withholding branches.
        PrintStripButton1.Visible = False

        ' Add any initialization after the InitializeComponent() call.
        Me.TaxReturn = theTaxReturn

        ' The final Else covers any host type that is neither ANNUAL nor PARENT and casts to
        ' IELTaxReturn, so such a host must pass an IELTaxReturn or DirectCast throws
        ' InvalidCastException.
        If MyHostType = ReturnType.ANNUAL Then
            Dim aTaxReturn As AnnualTaxReturn = DirectCast(theTaxReturn, AnnualTaxReturn)
            Me.Connection = aTaxReturn.FileConnection
            Me.EntityID = aTaxReturn.EntityID
            ' Each branch subscribes LoadData to its own host's OnEntitySelectedChanged, so the
            ' grid is reloaded whenever that event fires.
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
            Me.FromExistingPayeeToolStripMenuItem.Visible = False
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim aTaxReturn As InformativeTaxReturn = DirectCast(theTaxReturn, InformativeTaxReturn)
            Me.Connection = aTaxReturn.FileConnection
            Me.EntityID = aTaxReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
            Me.FromExistingPayeeToolStripMenuItem.Visible = True
            PrintStripButton1.Visible = True
        Else
            Dim aTaxReturn As IELTaxReturn = DirectCast(theTaxReturn, IELTaxReturn)
            Me.Connection = aTaxReturn.FileConnection
            Me.EntityID = aTaxReturn.EntityID
            AddHandler MyHost3.OnEntitySelectedChanged, AddressOf LoadData
            Me.FromExistingPayeeToolStripMenuItem.Visible = True
            PrintStripButton1.Visible = True
            ' This is True when the UI culture's language is "en" ("en-US" too); otherwise
            ' Spanish text is used. Outside IEL the flag stays False.
            ENGLanguage = IIf(CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        Me.Dock = DockStyle.Fill

        ' The combo's two choices are added only while the table is empty, so a table that already
        ' holds them gets no duplicates. Y and Yc are the values every SelectedValue test in this
        ' control compares against.
        If DsClientData.FormTypes.Rows.Count = 0 Then
            Dim fRow As dsClientData.FormTypesRow
            fRow = DsClientData.FormTypes.NewRow()
            fRow.FormType = "Y"
            fRow.Description = "480.7C"
            DsClientData.FormTypes.AddFormTypesRow(fRow)

            fRow = DsClientData.FormTypes.NewRow()
            fRow.FormType = "Yc"
            fRow.Description = "480.7Cc"
            DsClientData.FormTypes.AddFormTypesRow(fRow)
        End If

        ' Runs after the form types exist, so LoadData's filter reads a combo that already has its
        ' choices.
        Me.LoadData() 'Load the basic Grid information

    End Sub

    ''' <summary>
    ''' Returns the English text when ENGLanguage is True and the Spanish text otherwise. Because
    ''' the flag is set only for IEL hosts, annual and parent hosts always get the Spanish string.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

    ''' <summary>
    ''' Refills tblF4807CGridView with original rows (Fill) and correction rows (FillCorr), then
    ''' filters the binding source on OrigAmend so the grid shows only one kind. It is called from
    ''' the constructor, the host's entity-change event, editor save and delete events, and after
    ''' most add, delete and assign actions.
    ''' </summary>
    Private Sub LoadData()
        ' In the IEL branch a fill error goes to MyErrorHandler and the filter and hiding steps
        ' still run; the other branch has no Try, so a fill error there reaches the caller.
        If MyHostType = ReturnType.IEL Then 'Handle format type for Hacienda.
            Try
                Dim theReturn As IELTaxReturn = DirectCast(Me.TaxReturn, IELTaxReturn)
                ' When the IEL return was opened for the corrections form, the combo is set to Yc
                ' before filtering, so the filter picks OrigAmend=2.
                If theReturn.SelectedFormType = IELTaxReturn.SelectedFormTypeEnum.F4807Cc Then
                    'Select the Last Form Type selected

                    Me.cmbFormType.SelectedValue = "Yc"
                End If

                Me.TblF4807CGridViewTableAdapter.Connection = Me.Connection
                Me.TblF4807CGridViewTableAdapter.Fill(Me.DsClientData.tblF4807CGridView, Me.EntityID)
                ' ClearBeforeFill is switched off so FillCorr appends the correction rows to the
                ' originals that Fill just loaded. If it stayed True, FillCorr would wipe the
                ' originals. It is set back to True right after, so the next Fill clears the table; if
                ' it were left False, each reload would duplicate every row.
                Me.TblF4807CGridViewTableAdapter.ClearBeforeFill = False
                Me.TblF4807CGridViewTableAdapter.FillCorr(Me.DsClientData.tblF4807CGridView, Me.EntityID)
                Me.TblF4807CGridViewTableAdapter.ClearBeforeFill = True

            Catch ex As Exception
                MyErrorHandler(ex)
            End Try

            ' Y selects OrigAmend=1 (originals); any other value, Yc included, selects 2. With the
            ' combo on Yc the grid shows only correction rows.
            If Me.cmbFormType.SelectedValue = "Y" Then
                Me.TblF4807CGridViewBindingSource.Filter = Me.DsClientData.tblF4807CGridView.OrigAmendColumn.ColumnName & "=1"
            Else
                Me.TblF4807CGridViewBindingSource.Filter = Me.DsClientData.tblF4807CGridView.OrigAmendColumn.ColumnName & "=2"
            End If

            ' IEL hosts hide the combo, transfer, batch, settings, caption and Hacienda print
            ' items again on each reload, so they stay hidden after any action that calls
            ' LoadData.
            If MyHostType = ReturnType.IEL Then 'Handle In Spanish
                Me.BasicSearchPanel.BackgroundImage = Nothing
                Me.CustomPanel1.BackgroundImage = Nothing
                Me.BlanFormToolStripMenuItem.Visible = False
                Me.FromExistingPayeeToolStripMenuItem.Visible = False
                Me.TransferToolStripMenuItem.Visible = False
                Me.ToolStripSeparator2.Visible = False
                Me.BatchToolStripMenuItem.Visible = False
                Me.SettingsMenuToolStripButton.Visible = False
                Me.NavigateBarCaption1.Visible = False
                Me.cmbFormType.Visible = False
                Me.PictureBox2.Visible = False
                Me.PrintHaciendasCopyToolStripMenuItem.Visible = False
                ' Mono leaves an item that moves out of the overflow at its overflow place (Print then
                ' lay over Add and could not be clicked), so the strip is laid out again.
                Me.FormToolStrip.PerformLayout()
            End If

        Else
            ' Same fill order as the IEL branch: originals first, then corrections appended with
            ' ClearBeforeFill off, then the flag restored.
            Me.TblF4807CGridViewTableAdapter.Connection = Me.Connection
            Me.TblF4807CGridViewTableAdapter.Fill(Me.DsClientData.tblF4807CGridView, Me.EntityID)
            Me.TblF4807CGridViewTableAdapter.ClearBeforeFill = False
            Me.TblF4807CGridViewTableAdapter.FillCorr(Me.DsClientData.tblF4807CGridView, Me.EntityID)
            Me.TblF4807CGridViewTableAdapter.ClearBeforeFill = True

            If Me.cmbFormType.SelectedValue = "Y" Then
                Me.TblF4807CGridViewBindingSource.Filter = Me.DsClientData.tblF4807CGridView.OrigAmendColumn.ColumnName & "=1"
            Else
                Me.TblF4807CGridViewBindingSource.Filter = Me.DsClientData.tblF4807CGridView.OrigAmendColumn.ColumnName & "=2"
            End If
            'Display Summary Information
            If MyHostType = ReturnType.IEL Then 'Handle In Spanish
                Me.BasicSearchPanel.BackgroundImage = Nothing
                Me.CustomPanel1.BackgroundImage = Nothing
                Me.BlanFormToolStripMenuItem.Visible = False
                Me.FromExistingPayeeToolStripMenuItem.Visible = False
                Me.TransferToolStripMenuItem.Visible = False
                Me.ToolStripSeparator2.Visible = False
                Me.BatchToolStripMenuItem.Visible = False
                Me.SettingsMenuToolStripButton.Visible = False
                Me.NavigateBarCaption1.Visible = False
                Me.cmbFormType.Visible = False
                Me.PictureBox2.Visible = False
                Me.PrintHaciendasCopyToolStripMenuItem.Visible = False
            End If
        End If

    End Sub

    ' Declare Listview element
#Region "List View"
    ''' <summary>
    ''' Builds a new placeholder row named NONE each time it is read, with a bold caption and an
    ''' italic hint sub-item that tells the user how to create a form.
    ''' </summary>
    Private ReadOnly Property NoQuarter() As ListViewItem
        Get
            Dim aitem As New ListViewItem
            aitem.Name = "NONE"
            aitem.Text = "No Forms Created"
            ' With this False the sub-item keeps its own italic font; otherwise it would take the
            ' item's bold style.
            aitem.UseItemStyleForSubItems = False
            aitem.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)

            Dim subItem As New ListViewItem.ListViewSubItem
            subItem.Text = "Double Click or Press Add to Create Form"
            subItem.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Italic)
            aitem.SubItems.Add(subItem)

            Return aitem
        End Get
    End Property
#End Region

#Region "Manege Forms"

    ''' <summary>
    ''' Asks for confirmation and returns at once on No without touching data. On Yes it points the
    ''' form adapter at the connection, reloads the grid and shows a frmF4807C built from the given
    ''' ID; any error goes to MyErrorHandler.
    ''' </summary>
    Private Sub CreateForm(ByVal EmployeeID As Integer)
        Dim resp As Microsoft.VisualBasic.MsgBoxResult
        resp = MsgBox(String.Format("Do you wish to create new F480.7C Form?"), _
                      MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle)
        If resp = Microsoft.VisualBasic.MsgBoxResult.No Then
            Exit Sub
        End If

        Try
            Me.TblF4807CTableAdapter.Connection = Me.Connection
            Me.LoadData() 'Load the basic Grid information

            CloseAllOpenedForms(Me.TaxReturn)
            Dim NewFormF4807C As New frmF4807C(EmployeeID)
            NewFormF4807C.Show()
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens a blank frmF4807C editor after the IEL record-limit check. The editor's save and
    ''' delete events are wired to LoadData so the grid reflects what the user did there.
    ''' </summary>
    Private Sub AddNewPayee()
        CloseAllOpenedForms(Me.TaxReturn)

        ' Validar limite de registros permitidos.
        Dim recordCount As Integer
        ' Counts rows in the in-memory grid table, not in the database, and only originals
        ' (OrigAmend = 1). With 249 originals and 10 corrections the count is 249, so an IEL host
        ' refuses the add.
        recordCount = Me.DsClientData.tblF4807CGridView.Where(Function(item) item.OrigAmend = 1).Count
        ' The limit is checked only for IEL hosts; annual and parent hosts can add any number of
        ' forms.
        If MyHostType = ReturnType.IEL AndAlso recordCount >= MAX_RECORDS Then
            MsgBox("Usted ha llegado al máximo de 249 records permitidos.", MsgBoxStyle.Critical, "Aviso al Usuario")
            Exit Sub
        End If

        Dim NewFormF4807C As New frmF4807C(Me.TaxReturn)
        OpenaForm(Me.TaxReturn, NewFormF4807C)
        ' Each new editor gets its own pair of subscriptions, added after OpenaForm places it.
        AddHandler NewFormF4807C.OnSaveData, AddressOf LoadData
        AddHandler NewFormF4807C.OnDeleted, AddressOf LoadData

    End Sub

    ''' <summary>
    ''' Shows the payee picker modally and reloads the grid only when it closes with OK.
    ''' </summary>
    Private Sub AddExistingPayee()
        CloseAllOpenedForms(Me.TaxReturn)

        Dim NewExistingF4807C As New frmPayeeSelect(Me.TaxReturn)
        If NewExistingF4807C.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.LoadData()
        End If
    End Sub

    Private Sub FromExistingPayeeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromExistingPayeeToolStripMenuItem.Click
        Me.AddExistingPayee()
    End Sub

    ''' <summary>
    ''' The Add split button's main part and the Blank Form menu item run the same path, the IEL
    ''' record limit included.
    ''' </summary>
    Private Sub AddButton_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.ButtonClick
        Me.AddNewPayee()
    End Sub

    Private Sub BlanFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlanFormToolStripMenuItem.Click
        Me.AddNewPayee()
    End Sub

    ''' <summary>
    ''' Reads a workbook through ImportFromExcel with a header row and checks its columns against
    ''' F4807CImportLayout before any data is loaded. Valid data is loaded into that typed table and
    ''' passed to ProcessImportData as Excel. When nothing is imported, the importer's exception is
    ''' reported only if HasErrors is set; otherwise the handler just returns.
    ''' </summary>
    Private Sub ExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelToolStripMenuItem.Click
        Dim excelImporter As VALRENO.Utilities.ImportFromExcel
        CloseAllOpenedForms(Me.TaxReturn)
        excelImporter = New VALRENO.Utilities.ImportFromExcel(Nothing, VALRENO.Utilities.HDR.YES)
        Dim ds As New dsImport.F4807CImportLayoutDataTable
        excelImporter.ImportData()
        If excelImporter.Imported Then
            ' The empty layout table serves only as the column template here; a mismatch lists
            ' MissingColumns and stops before any row is read.
            If Not excelImporter.IsValidLayout(ds) Then
                MsgBox("Please verify the import layout you are using. " & "Missing columns: " & excelImporter.MissingColumns, MsgBoxStyle.Critical, "Invalid Import Layout")
                Exit Sub
            End If
            Try
                ' Loading through a data reader maps the sheet's columns onto the typed table by
                ' name before processing starts.
                ds.Load(excelImporter.theData.CreateDataReader)
                excelImporter = Nothing
                Me.ProcessImportData(ds, ImportSourceEnum.Excel)
            Catch ex As Exception
                MyErrorHandler(ex)
            End Try
        Else
            If excelImporter.HasErrors Then
                ' Error importing layout
                MyErrorHandler(excelImporter.returnedException)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Imports a fixed-width text file through the Jet text driver. The folder is the data source
    ''' and the file name is the table, and a schema.ini describing the columns is written into that
    ''' folder before the query runs. Rows land in F4807CImportLayout and go to ProcessImportData as
    ''' Other; an empty result only shows a warning.
    ''' </summary>
    Private Sub TexttxtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexttxtToolStripMenuItem.Click
        Dim dlgImportFromText As New OpenFileDialog
        dlgImportFromText.CheckFileExists = True
        dlgImportFromText.CheckPathExists = True
        dlgImportFromText.DefaultExt = ".txt"
        dlgImportFromText.Filter = ("Text File (*.txt)" & "|*.txt")
        dlgImportFromText.Multiselect = False
        dlgImportFromText.Title = "Import from Text"
        dlgImportFromText.ValidateNames = True
        If dlgImportFromText.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim textConnection As OleDb.OleDbConnection
            Dim textCommand As OleDb.OleDbCommand
            Dim textDataAdapter As OleDb.OleDbDataAdapter
            Dim ds As New dsImport

            textConnection = New OleDb.OleDbConnection
            ' For the Jet text driver the Data Source is the directory, not the file; the file is
            ' named later in the SELECT.
            textConnection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;" & _
            ("Data Source=" & (IO.Path.GetDirectoryName(dlgImportFromText.FileName) & _
            ";Extended Properties=""text;HDR=Yes;"";")))
            textConnection.Open()

            ' The schema must be on disk before the Fill, because Jet reads schema.ini from the
            ' file's folder when the table is opened.
            Me.CreateSchemaFile(False, IO.Path.GetDirectoryName(dlgImportFromText.FileName), IO.Path.GetFileName(dlgImportFromText.FileName))

            ' The file name is bracketed so that names with dots or spaces are read as one table
            ' name.
            textCommand = New OleDb.OleDbCommand(("Select * From [" & IO.Path.GetFileName(dlgImportFromText.FileName) & "]"), textConnection)

            textDataAdapter = New OleDb.OleDbDataAdapter
            textDataAdapter.SelectCommand = textCommand
            textDataAdapter.Fill(ds.F4807CImportLayout)

            Dim intCount As Integer
            intCount = ds.F4807CImportLayout.Rows.Count

            ' An empty file, or one whose lines yield no rows, shows a warning and nothing is
            ' processed.
            If intCount > 0 Then
                Me.ProcessImportData(ds.F4807CImportLayout, ImportSourceEnum.Other)
            Else
                MsgBox("There is no information for import.", MsgBoxStyle.Exclamation, "Warning")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The batch import runs modally and the grid is reloaded whatever the dialog returns.
    ''' </summary>
    Private Sub BatchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchToolStripMenuItem.Click
        Dim importit As New frmImportBatch(Me.TaxReturn)
        importit.ShowDialog()
        Me.LoadData()
    End Sub

    Private Sub SettingsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripButton.Click
        Dim settings As New frmSettings(Me.TaxReturn)
        settings.ShowDialog()
    End Sub

#End Region

    ''' <summary>
    ''' Opens the control-number dialog for the 480.7C return type.
    ''' </summary>
    Private Sub ControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlNumbersToolStripMenuItem.Click
        Dim controlNumberForm As New frmControlNumbers(Me.TaxReturn, "480.7C")
        controlNumberForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clicking the picture reloads the grid from the database.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        LoadData()
    End Sub

    ''' <summary>
    ''' CreateDisk returns False on failure, which is reported with a generic message.
    ''' </summary>
    Private Sub EFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EFileToolStripMenuItem.Click
        Dim eFile As New ElectronicFiling(Me.TaxReturn)
        Dim result As Boolean = eFile.CreateDisk()
        If Not result Then
            MsgBox("Error creating Electronic Filing", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' SaveDialogFile returns an empty string on cancel, so a non-zero length means a path was
    ''' chosen. Any existing file there is deleted first, and a failed delete is ignored. The finish
    ''' message shows whenever ExportToExcel returns True, which includes the case where the entity
    ''' has no rows to export.
    ''' </summary>
    Private Sub ExportToExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToExcelToolStripMenuItem.Click
        Dim TitleBar As String = ("F480.7C Export")
        Dim FileExtension As String = ".xls"
        Dim filterExt As String = ("Microsoft Excel Worksheet (*.xls)" & "|*.xls")
        Dim Result As String
        Result = SaveDialogFile(TitleBar, FileExtension, filterExt)

        If Result.Length > 0 Then
            Try
                System.IO.File.Delete(Result)
            Catch ex As Exception
                ' Ignore errors, file might not exists
            End Try
            Dim bResult As Boolean = ExportToExcel(Result)
            If bResult = True Then
                MsgBox("Finished Exporting Report to " + Result + ".", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews the blank 480.7C template: a data table with one empty row makes the PDF manager
    ''' render the template once with no values filled in.
    ''' </summary>
    Private Sub PrintBlankReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBlankReturnToolStripMenuItem.Click
        Dim TemplateFolder As String = MyApplicationPath & "\Templates"
        Dim ReportData As New VALRENO.Utilities.PDFClass.PrintDocumentInfo
        ReportData.data = New DataTable
        ReportData.data.Rows.Add(ReportData.data.NewRow)
        ReportData.template = String.Concat(TemplateFolder, "\F4807C_rev07_CopyBC.pdf")
        Dim pdfDoc As New VALRENO.Utilities.PDFClass.PDFManager

        pdfDoc.AddDocument(ReportData)

        ' The exception is checked after AddDocument and again after Preview; Preview still runs
        ' when AddDocument reported one.
        If pdfDoc.returnedException IsNot Nothing Then
            MyErrorHandler(pdfDoc.returnedException)
        End If

        pdfDoc.Preview()

        If pdfDoc.returnedException IsNot Nothing Then
            MyErrorHandler(pdfDoc.returnedException)
        End If

    End Sub

    ''' <summary>
    ''' Deletes every checked form in the grid through DeleteForm. It walks the grid's rows, so only
    ''' rows visible under the current filter can be deleted. Two confirmations guard it, and the
    ''' grid is reloaded even when the user answers No.
    ''' </summary>
    Private Sub DeleteSelectedFormsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSelectedFormsToolStripMenuItem.Click, DeleteToolStripDropDownButton.ButtonClick
        ' EndEdit commits a checkbox the user just clicked, so that row counts as checked.
        Me.FormsDataGridView.EndEdit()

        Dim resp As MsgBoxResult

        resp = MsgBox("Are you sure you want to delete the selected F480.7C Returns?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle)

        If resp = Microsoft.VisualBasic.MsgBoxResult.Yes Then
            resp = MsgBox("Once you delete this Return all information will be lost. Do you want to continue?", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)

            If resp = Microsoft.VisualBasic.MsgBoxResult.Ok Then
                Dim pb As New VALRENO.Utilities.ProgressBar("Deleting Selected Returns", 0, 100, 1)
                Dim row As DataGridViewRow

                Try
                    ' The maximum is two setup steps plus one per grid row; with 4 rows it is 6.
                    pb.progressMax = 2 + Me.FormsDataGridView.RowCount
                    pb.Show()
                    pb.IncreaseProgress()
                    Me.TblF4807CTableAdapter.Connection = Me.Connection
                    pb.IncreaseProgress()
                    For Each row In Me.FormsDataGridView.Rows
                        pb.IncreaseProgress()
                        ' The checkbox cell's value is used directly as the condition; each
                        ' checked row's ID is converted to Integer for DeleteForm.
                        If Me.FormsDataGridView.Item(Me.optSelected.Index, row.Index).Value Then
                            Me.TblF4807CTableAdapter.DeleteForm(CType(row.Cells(Me.F4807CID.Index).Value, Integer))
                        End If
                    Next
                    pb.Close()
                Catch ex As Exception
                    pb.Close()
                    MyErrorHandler(ex)
                End Try
            End If
        End If

        Me.LoadData()
    End Sub

    ''' <summary>
    ''' Loads this entity's blank forms into tblF4807C through FillBlanks and deletes each by ID.
    ''' The grid's checkboxes play no part, and what counts as blank is decided by the FillBlanks
    ''' query.
    ''' </summary>
    Private Sub DeleteBlankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBlankToolStripMenuItem.Click
        Dim resp As MsgBoxResult

        resp = MsgBox("Are you sure you want to delete All Blanks F480.7C Returns?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle)

        If resp = Microsoft.VisualBasic.MsgBoxResult.Yes Then
            resp = MsgBox("Once you delete this Return all information will be lost. Do you want to continue?", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle)

            If resp = Microsoft.VisualBasic.MsgBoxResult.Ok Then
                Me.TblF4807CTableAdapter.Connection = Me.Connection

                Dim pb As New VALRENO.Utilities.ProgressBar("Deleting Blanks Returns", 0, 100, 1)
                Dim row As dsClientData.tblF4807CRow

                Try
                    Me.TblF4807CTableAdapter.FillBlanks(Me.DsClientData.tblF4807C, Me.EntityID)
                    ' The progress maximum is two setup steps plus one per blank form.
                    pb.progressMax = 2 + Me.DsClientData.tblF4807C.Rows.Count
                    pb.Show()
                    pb.IncreaseProgress()
                    For Each row In Me.DsClientData.tblF4807C.Rows
                        pb.IncreaseProgress()
                        Me.TblF4807CTableAdapter.DeleteForm(row.F4807CID)
                    Next
                    pb.Close()
                Catch ex As Exception
                    pb.Close()
                    MyErrorHandler(ex)
                End Try
            End If
        End If

        Me.LoadData()

    End Sub

    ''' <summary>
    ''' Shows a success message only when ValidF4807C returns True; a False result shows nothing
    ''' here.
    ''' </summary>
    Private Sub Validate4807CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Validate4807CToolStripMenuItem.Click
        Dim eFile As New ElectronicFiling(Me.TaxReturn)

        If eFile.ValidF4807C() Then
            MsgBox("The 480.7C forms were successfully validated.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If

    End Sub

    ''' <summary>
    ''' Resets in two steps: ResetCNonForm clears the numbers on this entity's forms, then
    ''' ResetControlNumbers resets the number table for the 480.7C type, which is keyed by return
    ''' type, not by entity. Both share one Try, so if the first step fails the second does not run,
    ''' and a failure in the second leaves the first already done.
    ''' </summary>
    Private Sub ResetControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetControlNumbersToolStripMenuItem.Click
        ' Holds the MsgBox result as an Integer, so the test compares it with the Yes value
        ' numerically.
        Dim resp As New Integer

        resp = MsgBox("Are you sure you want to Reset Control Numbers  for all Returns?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle)

        If resp <> Microsoft.VisualBasic.MsgBoxResult.Yes Then 'No
            Exit Sub
        End If ' Si vas a reset

        Try
            Dim f4807AdapterConn As New dsClientDataTableAdapters.tblF4807CTableAdapter

            f4807AdapterConn.Connection = Me.Connection
            f4807AdapterConn.ResetCNonForm(Me.EntityID)

            Dim cNumbersAdapterConn As New dsClientDataTableAdapters.tblControlNumbersTableAdapter
            cNumbersAdapterConn.Connection = Me.Connection
            Dim myReturnType As String = "480.7C"

            cNumbersAdapterConn.ResetControlNumbers(myReturnType)

            MsgBox("Control Numbers were successfuly reseted.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Print 480.7C from MAIN screen
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PrintEmployersCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintEmployersCopyToolStripMenuItem.Click, EmployersCopyToolStripMenuItem.Click

        'Agregado para generar impresion duplex.
        Dim myReturnType As String = "480.7C"
        ' Set to True when any selected row comes from the corrections fill, and passed on so
        ' PrintDup knows the batch is corrections.
        Dim bCorrections As Boolean = False

        ' Commits a pending checkbox edit before the rows are read.
        Me.FormsDataGridView.EndEdit()

        Dim pb As VALRENO.Utilities.ProgressBar
        pb = New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        ' The progress maximum is 5 fixed steps plus one per grid row. With 3 rows it is 8.
        pb.progressMax = 5 + Me.FormsDataGridView.Rows.Count
        pb.Show()
        Try

        Dim PrintDoc As New Printpdf
        Dim dsPrint As New dsClientData
        ' Constraints are off so rows can be imported and later read back from XML into this
        ' separate dataset without its keys and relations being checked.
        dsPrint.EnforceConstraints = False

        Dim count As Integer = 0
        pb.IncreaseProgress()
        Dim recordSetAdapter As New dsClientDataTableAdapters.tblRptF4807CTableAdapter
        recordSetAdapter.Connection = Me.Connection

        pb.IncreaseProgress()
        ' For each checked row one record is fetched by ID into the shared tblRptF4807C and its
        ' first row is copied into the print dataset. With a typed adapter's default
        ' ClearBeforeFill of True each fill replaces the table, so Rows(0) is the record just
        ' fetched.
        For Each row As DataGridViewRow In Me.FormsDataGridView.Rows
            pb.IncreaseProgress()
            If row.Cells(Me.optSelected.Index).Value Then

                ' Y fetches the original record; any other value fetches the correction record and
                ' marks the batch as corrections.
                If Me.cmbFormType.SelectedValue = "Y" Then
                    recordSetAdapter.FillByID(Me.DsClientData.tblRptF4807C, row.Cells(Me.F4807CID.Index).Value)
                Else
                    recordSetAdapter.FillByIDCorr(Me.DsClientData.tblRptF4807C, row.Cells(Me.F4807CID.Index).Value)
                    bCorrections = True
                End If

                dsPrint.tblRptF4807C.ImportRow(Me.DsClientData.tblRptF4807C.Rows(0))
                count += 1
            End If
        Next row
        pb.IncreaseProgress()

        ' When no row is checked, nothing is fetched or sorted and the user only gets the message.
        If count > 0 Then
            Dim sSQL As String
            Dim sTableName As String = "480.7C"

            ' Set Rows in desired sorted order.
            Dim sRowSort As String
            Dim tView As DataView
            Dim SortCommand As OleDb.OleDbDataAdapter

            tView = New DataView(dsPrint.tblRptF4807C)

            ' Reads the saved sort fields for 480.7C in SortOrder order. With rows Name then
            ' SocialSecurityNo, the loop builds "Name, SocialSecurityNo, " and the trim leaves
            ' "Name, SocialSecurityNo"; with no rows the sort is SocialSecurityNo alone.
            sSQL = "SELECT * FROM tblSortSettings WHERE TableName='" & sTableName & "' ORDER BY SortOrder"

            SortCommand = New OleDb.OleDbDataAdapter(sSQL, Me.Connection)
            sRowSort = ""
            Me.DsClientData.tblSortSettings.Clear()
            SortCommand.Fill(Me.DsClientData.tblSortSettings)

            pb.IncreaseProgress()
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                Dim srtRow As dsClientData.tblSortSettingsRow

                For Each srtRow In Me.DsClientData.tblSortSettings.Rows
                    sRowSort = sRowSort & srtRow.FieldName & ", "
                Next

                ' Removes the trailing ", " left by the loop; this runs only when there is at
                ' least one field, so the string is never shorter than two characters here.
                sRowSort = sRowSort.Substring(0, sRowSort.Length - 2)
                tView.Sort = sRowSort

            Else
                sRowSort = "SocialSecurityNo"
                tView.Sort = sRowSort
            End If

            ' Rows are sorted by passing them through a file. The sorted copy from ToTable is
            ' written out, then read back into the cleared print table, so PrintDup receives the
            ' rows in sort order. A write or read failure is reported and printing stops; a failed
            ' delete is ignored.
            Dim tmpFile As String = MyApplicationDataPath & "\tmpxml.xml"
            Try
                tView.ToTable().WriteXml(tmpFile)
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try

            dsPrint.tblRptF4807C.Clear()

            Try
                dsPrint.tblRptF4807C.ReadXml(tmpFile)
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try

            Try
                System.IO.File.Delete(tmpFile)
            Catch ex As Exception
                ' Ignore errors
            End Try

            ' The entity's basic info is loaded into the same print dataset after the read-back,
            ' so PrintDup gets both tables together.
            Dim basicInfoAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            basicInfoAdapter.Connection = Me.Connection
            basicInfoAdapter.Fill(dsPrint.tblBasicInfo, Me.EntityID)
            'Send to Print

            PrintDoc.PrintDup(dsPrint, bCorrections)
            pb.IncreaseProgress()
        Else
            ' The Finally block closes the bar on every exit, including the Exit Sub paths after
            ' an XML failure, so this Close and the Finally's Close both run on the empty path.
            pb.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma para impresión."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        End If
        Finally
            pb.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Clicking the picture reloads the grid from the database.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        LoadData()
    End Sub

    ''' <summary>
    ''' Shows the corrections payee picker modally and reloads the grid only on OK.
    ''' </summary>
    Private Sub AddCorrButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCorrButton.Click
        CloseAllOpenedForms(Me.TaxReturn)

        Dim NewFormF4807C As New frmPayeeSelectCorr(Me.TaxReturn)
        If NewFormF4807C.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Works like the delete of selected forms, but removes rows through the corrections adapter's
    ''' Delete. This button is shown only while the combo is on Yc, so the grid then lists
    ''' correction rows.
    ''' </summary>
    Private Sub DeleteCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteCorr.Click
        Me.FormsDataGridView.EndEdit()

        Dim resp As MsgBoxResult

        resp = MsgBox("Are you sure you want to delete the selected F480.7C Corrections Returns?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle)

        If resp = Microsoft.VisualBasic.MsgBoxResult.Yes Then
            resp = MsgBox("Once you delete this Return all information will be lost. Do you want to continue?", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)

            If resp = Microsoft.VisualBasic.MsgBoxResult.Ok Then
                Dim pb As New VALRENO.Utilities.ProgressBar("Deleting Selected Returns", 0, 100, 1)
                Dim row As DataGridViewRow

                Try
                    pb.progressMax = 2 + Me.FormsDataGridView.RowCount
                    pb.Show()
                    pb.IncreaseProgress()
                    ' The corrections adapter is pointed at the same connection before any delete.
                    Me.TblF4807CcTableAdapter1.Connection = Me.Connection
                    pb.IncreaseProgress()
                    For Each row In Me.FormsDataGridView.Rows
                        pb.IncreaseProgress()
                        If Me.FormsDataGridView.Item(Me.optSelected.Index, row.Index).Value Then
                            Me.TblF4807CcTableAdapter1.Delete(CType(row.Cells(Me.F4807CID.Index).Value, Integer))
                        End If
                    Next
                    pb.Close()
                Catch ex As Exception
                    pb.Close()
                    MyErrorHandler(ex)
                End Try
            End If
        End If

        Me.LoadData()
    End Sub

    ''' <summary>
    ''' Writes the embedded Excel import template to the chosen path. The third argument False
    ''' overwrites rather than appends, so an existing file is replaced.
    ''' </summary>
    Private Sub ImportLayoutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportLayoutToolStripMenuItem1.Click
        Dim msg As String = ""
        Dim theFilename As New SaveFileDialog

        theFilename.DefaultExt = ".xls"
        theFilename.Filter = ""

        theFilename.CheckPathExists = True
        ' This filter replaces the empty one set just before it.
        theFilename.Filter = "Excel File (*.xls)|*.xls"
        theFilename.Title = "Generate Excel Template"
        If theFilename.ShowDialog() = DialogResult.OK Then
            My.Computer.FileSystem.WriteAllBytes(theFilename.FileName, My.Resources.Import_4807C_rev_20080207, False)
        End If
    End Sub

    ''' <summary>
    ''' Validates the forms first and assigns numbers only when validation passes. A False from
    ''' AssignControlNumbers returns without a message or reload; on success the grid is reloaded so
    ''' it shows the new numbers.
    ''' </summary>
    Private Sub AssignControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssignControlNumbersToolStripMenuItem.Click
        Dim eFile As New ElectronicFiling(Me.TaxReturn)
        Dim ctrlNumbers As New ControlNumbers(Me.TaxReturn)

        If eFile.ValidF4807C Then
            ' Do your thing

            If Not ctrlNumbers.AssignControlNumbers() Then
                Exit Sub
            End If
            MsgBox("Control Numbers Assigned Successfully", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            'Reload Grid Data

            Me.LoadData() 'Load the basic Grid information

        End If

    End Sub

    ''' <summary>
    ''' Opens the clicked form only for the SSN column, a data row (RowIndex -1 is the header) and
    ''' exactly one selected row. The ID comes from the selected row, not from e.RowIndex.
    ''' </summary>
    Private Sub FormsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FormsDataGridView.CellContentClick
        If e.ColumnIndex = Me.SocialSecurityNo.Index And e.RowIndex <> -1 AndAlso Me.FormsDataGridView.SelectedRows.Count = 1 Then
            'Open the form
            Dim row As DataGridViewRow = Me.FormsDataGridView.SelectedRows(0)
            Dim lId As Integer = row.Cells(Me.F4807CID.Name).Value
            Dim lOpened As Integer = 0

            ' Y opens the original editor frmF4807C and Yc opens the corrections editor
            ' frmF4807Cc; any other value opens nothing.
            Select Case cmbFormType.SelectedValue
                Case "Y"
                    Dim objForm As frmF4807C
                    Dim ctl As UserControl
                    ' Counts the editors of this type already in the return's container and keeps
                    ' the last one found.
                    For Each ctl In MyTaxReturnContainer(Me.TaxReturn).Controls
                        If TypeOf ctl Is frmF4807C Then
                            lOpened += 1
                            objForm = DirectCast(ctl, frmF4807C)
                        End If
                    Next ctl

                    ' With exactly one editor open it is reused: the same ID leaves it as is,
                    ' another ID reloads it only after CloseForm returns True. With none or
                    ' several open, all are closed and a new editor is opened and wired to
                    ' LoadData.
                    If lOpened = 1 Then
                        If objForm.theF4807CID <> lId Then
                            If objForm.CloseForm Then
                                objForm.ReloadData(lId)
                            Else
                                Exit Sub
                            End If
                        End If
                    Else
                        CloseAllOpenedForms(Me.TaxReturn)
                        Dim NewFormF4807C As New frmF4807C(Me.TaxReturn, lId)
                        OpenaForm(Me.TaxReturn, NewFormF4807C)
                        AddHandler NewFormF4807C.OnSaveData, AddressOf LoadData
                        AddHandler NewFormF4807C.OnDeleted, AddressOf LoadData
                    End If
                Case "Yc"
                    Dim objForm As frmF4807Cc
                    Dim ctl As UserControl
                    For Each ctl In MyTaxReturnContainer(Me.TaxReturn).Controls
                        If TypeOf ctl Is frmF4807Cc Then
                            lOpened += 1
                            objForm = DirectCast(ctl, frmF4807Cc)
                        End If
                    Next ctl

                    If lOpened = 1 Then
                        If objForm.theF4807CID <> lId Then
                            If objForm.CloseForm Then
                                objForm.ReloadData(lId)
                            Else
                                Exit Sub
                            End If
                        End If
                    Else
                        CloseAllOpenedForms(Me.TaxReturn)
                        Dim NewFormF4807C As New frmF4807Cc(Me.TaxReturn, lId)
                        OpenaForm(Me.TaxReturn, NewFormF4807C)
                        AddHandler NewFormF4807C.OnSaveData, AddressOf LoadData
                        AddHandler NewFormF4807C.OnDeleted, AddressOf LoadData
                    End If
            End Select


        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the whole filter on each key release: the OrigAmend condition for the current form
    ''' type, plus a search condition when the box has text. Digits give an SSN prefix match and
    ''' anything else a contains match on Name.
    ''' </summary>
    Private Sub EmployeeSearchTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EmployeeSearchTextBox.KeyUp
        'Custom Filter on Binding Source Based on the Selected Form Type
        Dim dtF4807CGridView As New dsClientData.tblF4807CGridViewDataTable

        Dim sfilter As String = Nothing
        If Me.cmbFormType.SelectedValue = "Y" Then
            sfilter = Me.DsClientData.tblF4807CGridView.OrigAmendColumn.ColumnName & "=1"
        Else
            sfilter = Me.DsClientData.tblF4807CGridView.OrigAmendColumn.ColumnName & "=2"
        End If

        If Me.EmployeeSearchTextBox.TextLength > 0 Then
            sfilter &= " AND "
            Dim numVal As Integer
            ' Single quotes are doubled for the filter expression. For example, O'NEIL becomes
            ' Name LIKE '*O''NEIL*'. In a name, *, %, [ and ] are bracketed so they match as typed.
            Dim searchText As String = Me.EmployeeSearchTextBox.Text.Replace("'", "''")
            ' TryParse sends whole-number text to the SSN prefix match: "123" gives SSN LIKE
            ' '123*'. "123-45" does not parse and becomes a name search, and so does a 10-digit
            ' value above 2147483647.
            If Integer.TryParse(Me.EmployeeSearchTextBox.Text, numVal) = True Then
                sfilter &= dtF4807CGridView.SocialSecurityNoColumn.ColumnName & " LIKE '" & searchText & "*'"
            Else
                sfilter &= dtF4807CGridView.NameColumn.ColumnName & " LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(Me.EmployeeSearchTextBox.Text) & "*'"
            End If
        End If

        ' With an empty box only the OrigAmend condition remains, the same filter LoadData sets.
        Me.TblF4807CGridViewBindingSource.Filter = sfilter
    End Sub


    ''' <summary>
    ''' Flips the flag and writes it to every row in the grid, ignoring current check states, so
    ''' after manual checks the first click may clear rather than check all rows.
    ''' </summary>
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        Dim row As DataGridViewRow

        selectAllRecords = Not selectAllRecords

        For Each row In Me.FormsDataGridView.Rows
            row.Cells(optSelected.Index).Value = selectAllRecords
        Next

    End Sub

    ''' <summary>
    ''' Prints the payee copy: the same fetch, sort and XML round trip as the employer's copy,
    ''' ending in Print instead of PrintDup.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click, PayeesCopyToolStripMenuItem.Click

        'Agregado para generar impresion duplex.

        Dim myReturnType As String = "480.7C"
        Dim bCorrections As Boolean = False

        Me.FormsDataGridView.EndEdit()

        Dim pb As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        pb.progressMax = 5 + Me.FormsDataGridView.Rows.Count
        pb.Show()
        Try

        Dim PrintDoc As New Printpdf
        Dim dsPrint As New dsClientData
        dsPrint.EnforceConstraints = False

        Dim count As Integer = 0
        pb.IncreaseProgress()
        Dim recordSetAdapter As New dsClientDataTableAdapters.tblRptF4807CTableAdapter
        recordSetAdapter.Connection = Me.Connection

        pb.IncreaseProgress()
        For Each row As DataGridViewRow In Me.FormsDataGridView.Rows
            pb.IncreaseProgress()
            If row.Cells(Me.optSelected.Index).Value Then

                If Me.cmbFormType.SelectedValue = "Y" Then
                    recordSetAdapter.FillByID(Me.DsClientData.tblRptF4807C, row.Cells(Me.F4807CID.Index).Value)
                Else
                    recordSetAdapter.FillByIDCorr(Me.DsClientData.tblRptF4807C, row.Cells(Me.F4807CID.Index).Value)
                    bCorrections = True
                End If

                dsPrint.tblRptF4807C.ImportRow(Me.DsClientData.tblRptF4807C.Rows(0))
                count += 1
            End If
        Next row
        pb.IncreaseProgress()

        If count > 0 Then
            Dim sSQL As String
            Dim sTableName As String = ""

            ' Y and Yc both map to 480.7C; any other value leaves an empty table name, and if that
            ' query returns no rows the sort falls back to SocialSecurityNo.
            Select Case Me.cmbFormType.SelectedValue
                Case "Y", "Yc"
                    sTableName = "480.7C"
            End Select

            ' Set Rows in desired sorted order.
            Dim sRowSort As String
            Dim tView As DataView
            Dim SortCommand As OleDb.OleDbDataAdapter

            tView = New DataView(dsPrint.tblRptF4807C)

            sSQL = "SELECT * FROM tblSortSettings WHERE TableName='" & sTableName & "' ORDER BY SortOrder"

            SortCommand = New OleDb.OleDbDataAdapter(sSQL, Me.Connection)
            sRowSort = ""
            Me.DsClientData.tblSortSettings.Clear()
            SortCommand.Fill(Me.DsClientData.tblSortSettings)

            pb.IncreaseProgress()
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                Dim srtRow As dsClientData.tblSortSettingsRow

                For Each srtRow In Me.DsClientData.tblSortSettings.Rows
                    sRowSort = sRowSort & srtRow.FieldName & ", "
                Next

                sRowSort = sRowSort.Substring(0, sRowSort.Length - 2)
                tView.Sort = sRowSort

            Else
                sRowSort = "SocialSecurityNo"
                tView.Sort = sRowSort
            End If

            Try
                ' The sorted copy is written to a fixed file in the application data folder, read
                ' back into the cleared print table and then deleted.
                tView.ToTable().WriteXml(MyApplicationDataPath & "\tmpxml.xml")
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try

            dsPrint.tblRptF4807C.Clear()

            Try
                dsPrint.tblRptF4807C.ReadXml(MyApplicationDataPath & "\tmpxml.xml")
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try

            ' A failed delete of the temporary file is ignored and printing goes on.
            Try
                System.IO.File.Delete(MyApplicationDataPath & "\tmpxml.xml")
            Catch ex As Exception

            End Try

            Dim basicInfoAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            basicInfoAdapter.Connection = Me.Connection
            basicInfoAdapter.Fill(dsPrint.tblBasicInfo, Me.EntityID)
            'Send to Print

            PrintDoc.Print(dsPrint, bCorrections)
            pb.IncreaseProgress()
        Else
            pb.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma para impresion"), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        End If
        Finally
            pb.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Writes schema.ini into the given folder so the Jet text driver reads the file as fixed-width
    ''' columns. It returns True when all lines are written and False on any exception; with no
    ''' declared type it returns Object. Output mode replaces any schema.ini already in that folder.
    ''' </summary>
    Function CreateSchemaFile(ByVal ColHeader As Boolean, ByVal Path As String, ByVal FileName As String)
        Try
            Dim FileNo As Integer

            FileNo = FreeFile()

            FileOpen(FileNo, Path & "\schema.ini", OpenMode.Output, OpenAccess.Write)

            ' The section name must equal the file name used in the import's SELECT, or Jet does
            ' not apply this layout.
            Print(FileNo, "[" & FileName & "]" & vbCrLf)
            ' The text import passes False, so the first line of the file is read as data, not as
            ' column names.
            Print(FileNo, "ColNameHeader = " & IIf(ColHeader = True, "True", "False") & vbCrLf)
            Print(FileNo, "CharacterSet = ANSI" & vbCrLf)
            ' Fixed length means each line is cut by the widths below in Col order; their sum is
            ' 457 characters per line (240 for the payee fields, 14 Paid columns of 12, four
            ' Paid15 columns of 12, and 1 for DistributionCode).
            Print(FileNo, "Format = FixedLength" & vbCrLf)
            Print(FileNo, "Col1=TypeOfWithholding Char Width 1" & vbCrLf)
            Print(FileNo, "Col2=TypeOfBusiness Char Width 1" & vbCrLf)
            Print(FileNo, "Col3=SocialSecurityNo Char Width 12" & vbCrLf)
            Print(FileNo, "Col4=PayeeCode Char Width 30" & vbCrLf)
            Print(FileNo, "Col5=Name Char Width 50" & vbCrLf)
            Print(FileNo, "Col6=PayeeAddress1 Char Width 50" & vbCrLf)
            Print(FileNo, "Col7=PayeeAddress2 Char Width 50" & vbCrLf)
            Print(FileNo, "Col8=PayeeCity Char Width 13" & vbCrLf)
            Print(FileNo, "Col9=PayeeState Char Width 2" & vbCrLf)
            Print(FileNo, "Col10=PayeeZipCode Char Width 9" & vbCrLf)
            Print(FileNo, "Col11=BankAccountNumber Char Width 20" & vbCrLf)
            Print(FileNo, "Col12=TypeOfFormDist Char Width 1" & vbCrLf)
            Print(FileNo, "Col13=TypeOfPlan Char Width 1" & vbCrLf)
            Print(FileNo, "Col14=Paid1 Char Width 12" & vbCrLf)
            Print(FileNo, "Col15=Paid2 Char Width 12" & vbCrLf)
            Print(FileNo, "Col16=Paid3 Char Width 12" & vbCrLf)
            Print(FileNo, "Col17=Paid4 Char Width 12" & vbCrLf)
            Print(FileNo, "Col18=Paid5 Char Width 12" & vbCrLf)
            Print(FileNo, "Col19=Paid6 Char Width 12" & vbCrLf)
            Print(FileNo, "Col20=Paid7 Char Width 12" & vbCrLf)
            Print(FileNo, "Col21=Paid8 Char Width 12" & vbCrLf)
            Print(FileNo, "Col22=Paid9 Char Width 12" & vbCrLf)
            Print(FileNo, "Col23=Paid10 Char Width 12" & vbCrLf)
            Print(FileNo, "Col24=Paid11 Char Width 12" & vbCrLf)
            Print(FileNo, "Col25=Paid12 Char Width 12" & vbCrLf)
            Print(FileNo, "Col26=Paid13 Char Width 12" & vbCrLf)
            Print(FileNo, "Col27=Paid14 Char Width 12" & vbCrLf)
            Print(FileNo, "Col28=Paid15A Char Width 12" & vbCrLf)
            Print(FileNo, "Col29=Paid15B Char Width 12" & vbCrLf)
            Print(FileNo, "Col30=Paid15C Char Width 12" & vbCrLf)
            Print(FileNo, "Col31=Paid15D Char Width 12" & vbCrLf)
            Print(FileNo, "Col32=DistributionCode Char Width 1" & vbCrLf)

            FileClose(FileNo)
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Copies the Excel template to the chosen path and inserts one sheet row per
    ''' tblElectronicFiling row of the entity through Jet. It returns True when the entity has no
    ''' rows, with no file written, and False only when the template copy fails. A failed insert
    ''' shows a message and the loop goes on with the next row.
    ''' </summary>
    Function ExportToExcel(ByVal SaveTo As String) As Boolean
        Dim templateFileName As String = "ExportF4807C.xls"
        Dim tmpDS As New dsClientData
        Dim util As New VALRENO.Utilities.Functions
        Dim tmpTA As New dsClientDataTableAdapters.tblElectronicFilingTableAdapter

        tmpTA.Connection = Me.Connection
        tmpTA.Fill(tmpDS.tblElectronicFiling, Me.EntityID)

        If tmpDS.tblElectronicFiling.Rows.Count = 0 Then
            Return True
        End If

        Dim TableName As String = "F4807C"

        ' The reader is created before the copy so it can be closed on the copy-failure path.
        Dim myfile As IDataReader = tmpDS.tblElectronicFiling.CreateDataReader

        Try
            ' The template is copied over SaveTo with overwrite on, so the workbook always starts
            ' from a fresh template.
            System.IO.File.Copy(GetApplicationPath() + "\" + templateFileName, SaveTo, True)
        Catch myException As Exception
            MsgBox(myException.Message)
            myfile.Close()
            Return False
        End Try

        Dim myConnection As New OleDb.OleDbConnection
        Dim myExcelVersion As String
        Dim ConnectionString As String

        myExcelVersion = "Excel 8.0"
        ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" + _
                        "Data Source= " + SaveTo + "; " + _
                            "Extended Properties=""" + myExcelVersion + ";HDR=YES"""

        myConnection.ConnectionString = ConnectionString
        myConnection.Open()

        ' In Jet's Excel driver a name ending in $ refers to a worksheet, here the F4807C sheet.
        Dim sqlStatement As String = "INSERT INTO [" & TableName & "$] ("

        Dim SchemaData As DataTable = myfile.GetSchemaTable

        Dim row As DataRow
        For Each row In SchemaData.Rows
            sqlStatement &= row(SchemaTableColumn.ColumnName)
            sqlStatement += ","
        Next
        ' Drops the trailing comma. With columns A and B the statement becomes INSERT INTO
        ' [F4807C$] (A,B) VALUES (@A,@B).
        sqlStatement = Strings.Left(sqlStatement, sqlStatement.Length - 1) & ") VALUES ("

        For Each row In SchemaData.Rows
            sqlStatement += "@"
            sqlStatement &= row(SchemaTableColumn.ColumnName)
            sqlStatement += ","
        Next
        sqlStatement = Strings.Left(sqlStatement.ToString, sqlStatement.Length - 1) + ")"

        While myfile.Read

            ' A new command is built for each data row and disposed after it runs.
            Dim myInsertCommand As New OleDb.OleDbCommand(sqlStatement, myConnection)

            ' OLE DB binds parameters by position, so they are added in the same schema order as
            ' the column list.
            For Each row In SchemaData.Rows
                Dim param As New OleDb.OleDbParameter
                Dim myValue = myfile.Item(CStr(row(SchemaTableColumn.ColumnName)))
                param.ParameterName = "@" & CStr(row(SchemaTableColumn.ColumnName))

                ' Decimal values are sent as Currency and every other type as VarChar.
                If TypeOf (myValue) Is Decimal Then
                    param.OleDbType = OleDb.OleDbType.Currency
                Else
                    param.OleDbType = OleDb.OleDbType.VarChar
                End If
                param.Value = myValue
                myInsertCommand.Parameters.Add(param)

            Next

            Try
                myInsertCommand.ExecuteNonQuery()
            Catch myException As Exception
                MsgBox(myException.Message)
            End Try

            myInsertCommand.Dispose()

        End While

        myfile.Close()
        myConnection.Close()

        myfile.Dispose()
        myConnection.Dispose()

        Return True

    End Function
    ''' <summary>
    ''' Returns the chosen path, or an empty string when the user cancels; callers test the length
    ''' to tell them apart. With no declared type it returns Object.
    ''' </summary>
    Function SaveDialogFile(ByVal TitleBar As String, ByVal FileExt As String, ByVal OptionalFilters As String)
        Dim saveDialog As New SaveFileDialog
        saveDialog.DefaultExt = FileExt
        saveDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        saveDialog.Filter = OptionalFilters
        saveDialog.Title = TitleBar
        If saveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Return saveDialog.FileName
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Returns MyApplicationPath as a string; ExportToExcel uses it to find the template.
    ''' </summary>
    Function GetApplicationPath() As String
        Return MyApplicationPath.ToString
    End Function

    ''' <summary>
    ''' Keeps the filter and toolbar in step with the form type: Y shows the original add, import,
    ''' settings and delete buttons and hides the correction ones, and any other value does the
    ''' reverse. A Nothing value, which can occur while the combo is still being bound, is ignored.
    ''' </summary>
    Private Sub cmbFormType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFormType.SelectedIndexChanged
        'Handle Change SelectedIndexChanged Event
        If Me.cmbFormType.SelectedValue Is Nothing Then
            Exit Sub
        End If

        If Me.cmbFormType.SelectedValue = "Y" Then
            Me.TblF4807CGridViewBindingSource.Filter = Me.DsClientData.tblF4807CGridView.OrigAmendColumn.ColumnName & "=1"
            Me.AddButton.Visible = True
            Me.ImportSplitButton.Visible = True
            Me.SettingsMenuToolStripButton.Visible = True
            Me.DeleteToolStripDropDownButton.Visible = True
            Me.AddCorrButton.Visible = False
            Me.DeleteCorr.Visible = False
        Else
            Me.TblF4807CGridViewBindingSource.Filter = Me.DsClientData.tblF4807CGridView.OrigAmendColumn.ColumnName & "=2"
            Me.AddButton.Visible = False
            Me.ImportSplitButton.Visible = False
            Me.SettingsMenuToolStripButton.Visible = False
            Me.DeleteToolStripDropDownButton.Visible = False
            Me.AddCorrButton.Visible = True
            Me.DeleteCorr.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' For IEL hosts only: hides the combo, sets the Spanish search prompt unless English is
    ''' active, and opens a blank editor at once when the return is not for corrections and the
    ''' filtered grid is empty. A corrections return selects Yc again instead.
    ''' </summary>
    Private Sub NavigationControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If MyHostType = ReturnType.IEL Then
            Me.cmbFormType.Visible = False
            Me.PictureBox2.Visible = False

            If Not ENGLanguage Then
                Me.EmployeeSearchTextBox.PromptedText = "Buscar"
            End If

            Dim theReturn As IELTaxReturn = DirectCast(Me.TaxReturn, IELTaxReturn)
            If Not (theReturn.SelectedFormType = IELTaxReturn.SelectedFormTypeEnum.F4807Cc) AndAlso _
                Me.FormsDataGridView.RowCount = 0 Then
                Me.AddNewPayee()
            ElseIf theReturn.SelectedFormType = IELTaxReturn.SelectedFormTypeEnum.F4807Cc Then
                ' Mono drops the constructor's choice of the combo: LoadData's "Yc" is made again here.
                Me.cmbFormType.SelectedValue = "Yc"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints Hacienda's copy through PrintOrig, with the same selection, sort and XML round trip
    ''' as the other print handlers.
    ''' </summary>
    Private Sub PrintHaciendasCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintHaciendasCopyToolStripMenuItem.Click
        'Agregado para generar impresion duplex.
        Dim myReturnType As String = "480.7C"
        Dim bCorrections As Boolean = False

        Me.FormsDataGridView.EndEdit()

        Dim pb As VALRENO.Utilities.ProgressBar
        pb = New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        ' Five fixed steps plus one per grid row.
        pb.progressMax = 5 + Me.FormsDataGridView.Rows.Count
        pb.Show()
        Try

        Dim PrintDoc As New Printpdf
        Dim dsPrint As New dsClientData
        dsPrint.EnforceConstraints = False

        Dim count As Integer = 0
        pb.IncreaseProgress()
        Dim recordSetAdapter As New dsClientDataTableAdapters.tblRptF4807CTableAdapter
        recordSetAdapter.Connection = Me.Connection

        pb.IncreaseProgress()
        For Each row As DataGridViewRow In Me.FormsDataGridView.Rows
            pb.IncreaseProgress()
            If row.Cells(Me.optSelected.Index).Value Then

                If Me.cmbFormType.SelectedValue = "Y" Then
                    recordSetAdapter.FillByID(Me.DsClientData.tblRptF4807C, row.Cells(Me.F4807CID.Index).Value)
                Else
                    recordSetAdapter.FillByIDCorr(Me.DsClientData.tblRptF4807C, row.Cells(Me.F4807CID.Index).Value)
                    bCorrections = True
                End If

                dsPrint.tblRptF4807C.ImportRow(Me.DsClientData.tblRptF4807C.Rows(0))
                count += 1
            End If
        Next row
        pb.IncreaseProgress()

        If count > 0 Then
            Dim sSQL As String
            Dim sTableName As String = "480.7C"

            ' Set Rows in desired sorted order.
            Dim sRowSort As String
            Dim tView As DataView
            Dim SortCommand As OleDb.OleDbDataAdapter

            tView = New DataView(dsPrint.tblRptF4807C)

            sSQL = "SELECT * FROM tblSortSettings WHERE TableName='" & sTableName & "' ORDER BY SortOrder"

            SortCommand = New OleDb.OleDbDataAdapter(sSQL, Me.Connection)
            sRowSort = ""
            Me.DsClientData.tblSortSettings.Clear()
            SortCommand.Fill(Me.DsClientData.tblSortSettings)

            pb.IncreaseProgress()
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                Dim srtRow As dsClientData.tblSortSettingsRow

                For Each srtRow In Me.DsClientData.tblSortSettings.Rows
                    sRowSort = sRowSort & srtRow.FieldName & ", "
                Next

                sRowSort = sRowSort.Substring(0, sRowSort.Length - 2)
                tView.Sort = sRowSort

            Else
                sRowSort = "SocialSecurityNo"
                tView.Sort = sRowSort
            End If

            ' The sorted rows go to the temporary file and are read back into the cleared table so
            ' PrintOrig receives them in sort order.
            Dim tmpFile As String = MyApplicationDataPath & "\tmpxml.xml"
            Try
                tView.ToTable().WriteXml(tmpFile)
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try

            dsPrint.tblRptF4807C.Clear()

            Try
                dsPrint.tblRptF4807C.ReadXml(tmpFile)
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try

            Try
                System.IO.File.Delete(tmpFile)
            Catch ex As Exception
                ' Ignore errors
            End Try

            Dim basicInfoAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            basicInfoAdapter.Connection = Me.Connection
            basicInfoAdapter.Fill(dsPrint.tblBasicInfo, Me.EntityID)
            'Send to Print

            PrintDoc.PrintOrig(dsPrint, bCorrections)
            pb.IncreaseProgress()
        Else
            pb.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma para impresión."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        End If
        Finally
            pb.Close()
        End Try
    End Sub

End Class
