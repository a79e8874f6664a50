' Exports the selected client's Form 499R-2/W-2 data to a Hacienda Excel layout and produces W-2
' PDFs, and adjusts the control when it loads for IEL hosts. For the Excel export, the handler
' validates the return and fills the export table. It reshapes each row into the layout table,
' splitting the ZIP code on the way, and streams that table through an IDataReader into
' ExportToExcelHacienda. That function copies a template workbook to the target path and inserts
' one worksheet row per record through the Jet OLE DB provider. The three PDF handlers share one
' sequence: commit grid edits, copy each selected form's report row into a local dataset, reorder
' the rows by the saved sort settings through a temporary XML file, load the entity's basic info,
' then hand the dataset to Printpdf. They reuse the control-level DsClientData tables
' tblRptF499R2W2 and tblSortSettings as scratch space, and all of them write and delete the same
' tmpxml.xml in the temp folder.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    Private Sub ExportToExcelHaciendaLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToExcelHaciendaLayoutToolStripMenuItem.Click

        Dim filing As New ElectronicFiling(TaxReturn)

        ' Nothing is exported unless ElectronicFiling accepts the W-2 data, and a failed
        ' validation ends the handler silently.
        If filing.ValidateW2() Then

            Dim ReportName As String = "Form 499R-2/W-2 Export"
            Dim DefaultFileName As String = ""
            Dim DefaultFileExtension As String = ".xls"
            Dim DefaultFileTypes As String = "Microsoft Excel Worksheet (*.xls)|*.xls"
            Dim FileName As String
            Dim Ds As dsClientData

            ' An empty name from the save dialog skips the whole export without a message.
            FileName = SaveDialogFile(ReportName, DefaultFileExtension, DefaultFileTypes)
            Try
                If FileName.Length > 0 Then
                    Ds = New dsClientData
                    Dim tblAdapter1 As New dsClientDataTableAdapters.tblExportF499R2W2TableAdapter
                    tblAdapter1.Connection = Connection
                    tblAdapter1.Fill(Ds.tblExportF499R2W2, EntityID)
                    Dim data As New DataView(Ds.tblExportF499R2W2)
                    Dim ReportDs As New dsLayouts

                    Dim data2 As DataView = New DataView(Ds.tblExportF499R2W2)

                    data.Table.PrimaryKey = Nothing

                    ' Each export row is copied into the Hacienda layout table, whose column order
                    ' is the order the reader and the INSERT statement later follow.
                    For Each rwF499R2W2Row As dsClientData.tblExportF499R2W2Row In Ds.tblExportF499R2W2
                        Dim ZipCode As String = ""
                        Dim ZipCodeB As String = ""

                        ' The ZIP is split into a five-character base and a four-character
                        ' extension. For example, "009011234" gives "00901" and "1234", while
                        ' "00901" gives "00901" and an empty extension. The base needs at least
                        ' five characters and any longer value at least nine, otherwise Substring
                        ' throws and the outer Catch reports it.
                        ZipCode = rwF499R2W2Row.ZipCode.Substring(0, 5)
                        If rwF499R2W2Row.ZipCode.Length > 5 Then ZipCodeB = rwF499R2W2Row.ZipCode.Substring(5, 4)

                        Ds.ExportF499R2W2HaciendaLayout.AddExportF499R2W2HaciendaLayoutRow(rwF499R2W2Row.FirstName, _
                                                                                       rwF499R2W2Row.MiddleName, rwF499R2W2Row.LastFather, rwF499R2W2Row.SocialSecurityNo, _
                                                                               rwF499R2W2Row.Address1, rwF499R2W2Row.Address2, rwF499R2W2Row.City, _
                                                                               rwF499R2W2Row.State, ZipCode, ZipCodeB, rwF499R2W2Row.DatePenStart, _
                                                                               rwF499R2W2Row.CostPensionAnnuity, rwF499R2W2Row.Wages, rwF499R2W2Row.Commissions, rwF499R2W2Row.Allowances, _
                                                                               rwF499R2W2Row.Tips, rwF499R2W2Row.ReimbursedExpenses, rwF499R2W2Row.TaxWithheld, rwF499R2W2Row.RetirementFund, _
                                                                               rwF499R2W2Row.ContCODAPlans, rwF499R2W2Row.SalActNO324, rwF499R2W2Row.SocSecWages, rwF499R2W2Row.SocSecTaxWithheld, _
                                                                               rwF499R2W2Row.MedWagesTips, rwF499R2W2Row.MedTaxWithheld, rwF499R2W2Row.SocSecTips, _
                                                                               rwF499R2W2Row.UncSocSecTaxTips, rwF499R2W2Row.UncMedTaxTips, rwF499R2W2Row.HealthCoverage, rwF499R2W2Row.Contributions, _
                                                                               rwF499R2W2Row.SaveDuplicate)

                    Next

                    Dim ds2 As New DataView(Ds.ExportF499R2W2HaciendaLayout)
                    ' The reader walks the layout table's rows and exposes its columns through
                    ' GetSchemaTable, which ExportToExcelHacienda uses to build the column list.
                    Dim drF499W2 As IDataReader = ds2.Table.CreateDataReader()

                    Try
                        ' Any existing file at the target is removed first, and a failure here is
                        ' ignored. The template copy that follows overwrites the target anyway.
                        System.IO.File.Delete(FileName)
                    Catch ex As Exception

                    End Try
                    ' False comes back only when copying the template failed, and that path has
                    ' already shown its own message, so only success is announced here.
                    Dim result As Boolean = ExportToExcelHacienda(drF499W2, FileName)
                    If result = True Then
                        MsgBox("Finished Exporting Report to " & FileName & ".", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                    End If

                End If
            Catch ex As Exception
                MyErrorHandler(ex)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Fills a copy of the Excel template with the reader's rows and closes the reader on every
    ''' path that returns. It returns False only when the template copy fails. Rows whose insert
    ''' fails are reported one by one and skipped, and the function still returns True.
    ''' </summary>
    Private Function ExportToExcelHacienda(ByVal dr As IDataReader, ByVal SaveTo As String) As Boolean
        Dim rw As DataRow
        Dim strSQL As String
        Dim excelDoc As String
        Dim strProvider As String
        Dim dtSchema As DataTable


        Dim outDataFile As String = "ExportF499R2W2Hac.xls"
        Dim WorksheetName As String = "ExportF499R2W2Hac"
        Try
            ' For ANNUAL hosts the template comes from the sibling folder. The last "ANN" in the path
            ' becomes "PAY", e.g. "C:\App\ANN" becomes "C:\App\PAY".
            If MyHostType = ReturnType.ANNUAL Then
                System.IO.File.Copy(VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath, "PAY") & "\" & outDataFile, SaveTo, True)
            ElseIf MyHostType = ReturnType.IEL Then
            Else
                ' Hosts that are neither ANNUAL nor IEL take the template from the application
                ' folder itself. IEL hosts copy nothing.
                System.IO.File.Copy(MyApplicationPath & "\" & outDataFile, SaveTo, True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The reader is closed here because the caller does not close it when the result is
            ' False.
            dr.Close()
            Return False
        End Try
        Dim cn As New OleDb.OleDbConnection

        strProvider = "Excel 8.0"

        ' Jet treats the workbook as a database. HDR=YES makes the template's first row the column
        ' names, so those header cells must match the layout table's column names exactly.
        excelDoc = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                    "Data Source= " & SaveTo & "; " & _
                    "Extended Properties=""" & strProvider & ";HDR=YES"""

        cn.ConnectionString = excelDoc
        cn.Open()


        ' The sheet is addressed as a table by its name plus "$". For columns FirstName and
        ' MiddleName the finished text is "INSERT INTO [ExportF499R2W2Hac$] (FirstName,MiddleName)
        ' VALUES (@FirstName,@MiddleName)".
        strSQL = "INSERT INTO [" & WorksheetName & "$] ("

        dtSchema = dr.GetSchemaTable()

        For Each rw In dtSchema.Rows
            strSQL = strSQL & rw.Item("ColumnName")
            strSQL = strSQL & ","
        Next

        ' Left drops the trailing comma left by the column loop before the VALUES list begins.
        strSQL = Strings.Left(strSQL, strSQL.Length - 1) & ") VALUES ("

        For Each rw In dtSchema.Rows
            strSQL = strSQL & "@"
            strSQL = strSQL & rw.Item("ColumnName")
            strSQL = strSQL & ","
        Next

        ' The same comma trim closes the VALUES list.
        strSQL = Strings.Left(strSQL.ToString, strSQL.Length - 1) & ")"

        Dim cmd As OleDb.OleDbCommand
        Dim p As OleDb.OleDbParameter
        Dim v As Object


        ' A fresh command is built for each data row. OLE DB binds parameters by position, not by
        ' name, so the parameters must be added in the same schema order as the columns in the
        ' statement.
        Do While dr.Read


            cmd = New OleDb.OleDbCommand(strSQL, cn)
            For Each rw In dtSchema.Rows
                p = New OleDb.OleDbParameter()
                v = dr.Item(CStr(rw.Item("ColumnName")))
                p.ParameterName = "@" & CStr(rw.Item("ColumnName"))
                ' Decimal amounts go in as Currency so Excel receives numbers. Every other value,
                ' dates included, is sent as VarChar text.
                If TypeOf (v) Is Decimal Then
                    p.OleDbType = OleDb.OleDbType.Currency
                Else

                    p.OleDbType = OleDb.OleDbType.VarChar
                End If
                p.Value = v
                cmd.Parameters.Add(p)
            Next
            Try
                ' A rejected row only shows its error and the loop moves on to the next row.
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            cmd.Dispose()

        Loop

        ' The reader and connection are released only after every row has been attempted.
        dr.Close()
        cn.Close()
        dr.Dispose()
        cn.Dispose()

        Return True

    End Function

    Private Sub W2IndividualPDFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles W2IndividualPDFToolStripMenuItem.Click

        ' Committing the grid edit first makes sure the latest IsSelected checkbox changes are in
        ' the bound table before it is scanned.
        FormsDataGridView.EndEdit()

        Dim folderBrowserDialog1 As New FolderBrowserDialog
        folderBrowserDialog1.ShowNewFolderButton = True
        folderBrowserDialog1.Description = "Select the Path for the Reports"
        Dim newPath As String = ""
        If folderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            newPath = folderBrowserDialog1.SelectedPath
        End If

        ' Cancelling the dialog leaves newPath empty, so the handler stops here before any data is
        ' touched.
        If newPath.Length = 0 Then
            MsgBox("Please select a valid path.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Exit Sub
        End If

        Dim dlg As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        dlg.progressMax = 3
        dlg.Show()

        Dim pdfPrinter As New Printpdf
        Dim ds As New dsClientData
        ' Constraints are off so rows can be imported one at a time, and basic info added later,
        ' without the local dataset checking its keys and relations.
        ds.EnforceConstraints = False
        Dim TotalRecordsToPrint As Integer = 0
        dlg.IncreaseProgress()

        Dim ta As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
        ta.Connection = Connection
        dlg.IncreaseProgress()

        For Each ViewRow As dsClientData.tblF499R2W2GridViewRow In DsClientData.tblF499R2W2GridView
            dlg.IncreaseProgress()
            If ViewRow.IsSelected Then
                ' Each selected form is loaded into the shared report table, and its first row is
                ' copied into the local dataset. The local dataset therefore ends up with one row
                ' per selected form.
                ta.FillbyForm(DsClientData.tblRptF499R2W2, ViewRow.F499R2W2ID)
                ds.tblRptF499R2W2.ImportRow(DsClientData.tblRptF499R2W2.Rows(0))
                TotalRecordsToPrint += 1
            End If
        Next
        dlg.Close()

        ' A second progress window is sized to the number of forms, since each PDF written
        ' advances it by one step.
        dlg = New VALRENO.Utilities.ProgressBar("Generating PDF's", 0, 100, 1)
        dlg.progressMax = TotalRecordsToPrint
        dlg.Show()
        dlg.IncreaseProgress()

        ' USE SORTINGS DEFINED ON THE GRID FOR PRINTING
        If TotalRecordsToPrint > 0 Then

            Dim data As New DataView(ds.tblRptF499R2W2)

            ' The saved sort fields for the F499R2W2 table are read in SortOrder order and joined
            ' into a DataView sort string. For example, LastFather then FirstName gives
            ' "LastFather, FirstName".
            Dim adapter As New OleDb.OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & DsClientData.tblF499R2W2.TableName & "' ORDER BY SortOrder", Connection)
            Dim strSorting As String = ""
            DsClientData.tblSortSettings.Clear()
            adapter.Fill(DsClientData.tblSortSettings)

            If DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each rowSetting As dsClientData.tblSortSettingsRow In DsClientData.tblSortSettings.Rows
                    strSorting = strSorting & rowSetting.FieldName & ", "
                Next
                strSorting = strSorting.Substring(0, strSorting.Length - 2)
                data.Sort = strSorting
            Else
                strSorting = "SocialSecurityNo"
            End If

            Try
                ' Sorting a DataView does not reorder its table, so the view's rows are written
                ' out in sorted order. The table is then emptied and reloaded from that file,
                ' which lets the loops below walk Rows in the grid's sort order.
                data.ToTable.WriteXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            ds.tblRptF499R2W2.Clear()

            Try
                ds.tblRptF499R2W2.ReadXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try
            Try
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            ' END CODE TO SORT REPORT


            Dim tblbasicinfoTA As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            tblbasicinfoTA.Connection = Connection
            ' Basic info for the current entity goes into the same dataset so each PDF can show
            ' employer data next to the employee row.
            tblbasicinfoTA.Fill(ds.tblBasicInfo, EntityID)
            For Each RptRow As dsClientData.tblRptF499R2W2Row In ds.tblRptF499R2W2.Rows
                ' The printer receives the whole dataset plus the row's Social Security number,
                ' and each file is named after that number inside the chosen folder.
                pdfPrinter.SaveIndividualPDF(ds, RptRow.SocialSecurityNo, newPath & "\" & RptRow.SocialSecurityNo & ".pdf", Nothing)
                dlg.IncreaseProgress()
            Next
            Try
                dlg.Close()
            Catch
            End Try
            ' The success message appears once every selected row has been handed to
            ' SaveIndividualPDF.
            MsgBox("Reports generated successfully.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        Else
            Try
                dlg.Close()
            Catch
            End Try

            MsgBox("Please select at least one form to print", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If

    End Sub

    Private Sub PrintBAndCCopyWithEmpNumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBAndCCopyWithEmpNumToolStripMenuItem.Click

        FormsDataGridView.EndEdit()

        Dim dlg As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        ' The progress maximum allows one step per grid row plus the fixed steps around the loop.
        dlg.progressMax = 5 + FormsDataGridView.Rows.Count
        dlg.Show()

        Dim pdfPrinter As New Printpdf
        Dim ds As New dsClientData
        ds.EnforceConstraints = False
        Dim TotalRecordsToPrint As Integer = 0
        dlg.IncreaseProgress()

        Dim ta As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
        ta.Connection = Connection
        dlg.IncreaseProgress()

        For Each ViewRow As dsClientData.tblF499R2W2GridViewRow In DsClientData.tblF499R2W2GridView
            dlg.IncreaseProgress()
            If ViewRow.IsSelected Then

                ' Any selected employee without an Employee Number stops the whole job before any
                ' printing starts.
                If ViewRow.EmployeeNumber.Length = 0 Then
                    MsgBox("Some employees did not have a Employee Number.  Please verify the Employee Number and try again", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                    dlg.Close()
                    Exit Sub
                End If

                ta.FillbyForm(DsClientData.tblRptF499R2W2, ViewRow.F499R2W2ID)
                ds.tblRptF499R2W2.ImportRow(DsClientData.tblRptF499R2W2.Rows(0))
                TotalRecordsToPrint += 1
            End If
        Next
        dlg.IncreaseProgress()

        If TotalRecordsToPrint > 0 Then

            ' Sorting here works as in the individual PDF handler: a sorted view is written to the
            ' temp XML file and read back so the table's physical row order matches the saved
            ' sort.
            Dim data As New DataView(ds.tblRptF499R2W2)

            Dim adapter As New OleDb.OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & DsClientData.tblF499R2W2.TableName & "' ORDER BY SortOrder", Connection)
            Dim strSorting As String = ""
            DsClientData.tblSortSettings.Clear()
            adapter.Fill(DsClientData.tblSortSettings)
            dlg.IncreaseProgress()
            If DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each rowSetting As dsClientData.tblSortSettingsRow In DsClientData.tblSortSettings.Rows
                    strSorting = strSorting & rowSetting.FieldName & ", "
                Next
                strSorting = strSorting.Substring(0, strSorting.Length - 2)
                data.Sort = strSorting
            Else
                strSorting = "SocialSecurityNo"
            End If

            Try
                data.ToTable.WriteXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            ds.tblRptF499R2W2.Clear()

            Try
                ds.tblRptF499R2W2.ReadXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try
            Try
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            Dim tblbasicinfoTA As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            tblbasicinfoTA.Connection = Connection
            tblbasicinfoTA.Fill(ds.tblBasicInfo, EntityID)

            ' Unlike the individual-file handlers, the whole sorted dataset goes to PrinEmpNum in
            ' a single call.
            pdfPrinter.PrinEmpNum(ds)

            dlg.IncreaseProgress()
            dlg.Close()
        Else
            dlg.Close()
            MsgBox("Please select at least one form to print", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If

    End Sub

    Private Sub W2IndividualEmployerNumAsFilenamePDFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles W2IndividualEmployerNumAsFilenamePDFToolStripMenuItem.Click

        FormsDataGridView.EndEdit()

        Dim folderBrowserDialog1 As New FolderBrowserDialog
        folderBrowserDialog1.ShowNewFolderButton = True
        folderBrowserDialog1.Description = "Select the Path for the Reports"
        Dim newPath As String = ""
        If folderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            newPath = folderBrowserDialog1.SelectedPath
        End If

        If newPath.Length = 0 Then
            MsgBox("Please select a valid path.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Exit Sub
        End If

        ' This handler follows the Social Security number version step for step, except that each
        ' file is named by Employee Number.
        Dim dlg As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        dlg.progressMax = 3
        dlg.Show()

        Dim pdfPrinter As New Printpdf
        Dim ds As New dsClientData
        ds.EnforceConstraints = False
        Dim TotalRecordsToPrint As Integer = 0
        dlg.IncreaseProgress()

        Dim ta As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
        ta.Connection = Connection
        dlg.IncreaseProgress()

        For Each ViewRow As dsClientData.tblF499R2W2GridViewRow In DsClientData.tblF499R2W2GridView
            dlg.IncreaseProgress()
            If ViewRow.IsSelected Then
                ta.FillbyForm(DsClientData.tblRptF499R2W2, ViewRow.F499R2W2ID)
                ds.tblRptF499R2W2.ImportRow(DsClientData.tblRptF499R2W2.Rows(0))
                TotalRecordsToPrint += 1
            End If
        Next
        dlg.Close()

        dlg = New VALRENO.Utilities.ProgressBar("Generating PDF's", 0, 100, 1)
        dlg.progressMax = TotalRecordsToPrint
        dlg.Show()
        dlg.IncreaseProgress()

        ' USE SORTINGS DEFINED ON THE GRID FOR PRINTING
        If TotalRecordsToPrint > 0 Then

            Dim data As New DataView(ds.tblRptF499R2W2)

            Dim adapter As New OleDb.OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & DsClientData.tblF499R2W2.TableName & "' ORDER BY SortOrder", Connection)
            Dim strSorting As String = ""
            DsClientData.tblSortSettings.Clear()
            adapter.Fill(DsClientData.tblSortSettings)

            If DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each rowSetting As dsClientData.tblSortSettingsRow In DsClientData.tblSortSettings.Rows
                    strSorting = strSorting & rowSetting.FieldName & ", "
                Next
                strSorting = strSorting.Substring(0, strSorting.Length - 2)
                data.Sort = strSorting
            Else
                strSorting = "SocialSecurityNo"
            End If

            Try
                data.ToTable.WriteXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            ds.tblRptF499R2W2.Clear()

            Try
                ds.tblRptF499R2W2.ReadXml(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try
            Try
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml")
            Catch
            End Try

            Dim tblbasicinfoTA As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            tblbasicinfoTA.Connection = Connection
            tblbasicinfoTA.Fill(ds.tblBasicInfo, EntityID)

            ' Every row is checked for an Employee Number before any file is written, so a missing
            ' number leaves no partial set of PDFs in the folder.
            For Each RptRow As dsClientData.tblRptF499R2W2Row In ds.tblRptF499R2W2.Rows
                If RptRow.EmployeeNumber.Length <= 0 Then
                    MsgBox("Some employees did not have a Employee Number.  Please verify the Employee Number and try again", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                    dlg.Close()
                    Exit Sub
                End If
            Next
            For Each RptRow As dsClientData.tblRptF499R2W2Row In ds.tblRptF499R2W2.Rows


                ' The row is still looked up by Social Security number, and only the output file
                ' name uses the Employee Number.
                pdfPrinter.SaveIndividualPDF(ds, RptRow.SocialSecurityNo, newPath & "\" & RptRow.EmployeeNumber & ".pdf", Nothing)
                dlg.IncreaseProgress()
            Next
            Try
                dlg.Close()
            Catch
            End Try
            MsgBox("Reports generated successfully.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        Else
            Try
                dlg.Close()
            Catch
            End Try

            ' Unlike the other two handlers, this one shows the empty-selection message as
            ' information rather than as an error.
            MsgBox("Please select at least one form to print", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If

    End Sub

    Private Sub NavigationControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only IEL hosts are changed here: settings, batch and caption elements are hidden, and
        ' backgrounds are cleared for a plainer look.
        If MyHostType = ReturnType.IEL Then
            SettingsMEnuToolStripButton.Visible = False
            ' A dropdown width of zero hides the arrow part of these split buttons, so only their
            ' main action can be clicked.
            Me.AddButton.DropDownButtonWidth = 0
            Me.DeleteToolStripDropDownButton.DropDownButtonWidth = 0
            Me.ToolStripSeparator4.Visible = False
            BatchToolStripMenuItem.Visible = False
            NavigateBarCaption1.Visible = False
            BasicSearchPanel.BackgroundImage = Nothing
            CustomPanel1.BackgroundImage = Nothing
            EmployeeNumber.Visible = False
            Me.BackColor = Color.Transparent

            ' When the language is not English, the visible captions and tooltips are replaced
            ' with Spanish text.
            If Not ENGLanguage Then
                AddButton.Text = "Añadir"
                AddButton.ToolTipText = "Añadir empleado"
                ToolStripDropDownImport.Text = "Importar"
                ExcelToolStripMenuItem.Text = "Importar de Excel"
                TexttxtToolStripMenuItem.Text = "Importar de Texto"
                ImportLayoutToolStripMenuItem.Text = "Generar Import Layout"
                DeleteToolStripDropDownButton.Text = "Borrar"
                DeleteToolStripDropDownButton.ToolTipText = "Borrar empleado seleccionado"
                PrintToolstrip.Text = "Imprimir"
                Print_BC.Text = "Copias del Empleado"
                Print_D.Text = "Copia del Patrono"
                Print_Original.Text = "Copia para el Seguro Social"
            End If

            ' An empty grid opens a new data-entry form right away. LoadData is attached to both
            ' its save and delete events so the grid reloads after either one.
            If FormsDataGridView.RowCount = 0 Then
                Dim form As New frmF499W2_rev11(TaxReturn)
                AddHandler form.OnSaveData, AddressOf LoadData
                AddHandler form.OnDeleted, AddressOf LoadData

                OpenaForm(TaxReturn, form)


            End If

        End If

    End Sub

End Class
