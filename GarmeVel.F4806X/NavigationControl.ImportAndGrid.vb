' Menu, toolbar and grid event handlers of the navigation control that manage the 480.6X payee
' returns listed in FormsDataGridView. Records enter in three ways: through Excel or text imports,
' which both hand an F4806XImportLayout table to ProcessPayeeImportData; through the batch import
' dialog; or through FillReturn's whole-year transfer. The form-type combo's selected value ("2",
' "3", "5", "X", or a correction variant with a "c" suffix) decides which form type each handler
' works on. Most handlers end by calling LoadData to refresh the grid, and editors opened from the
' grid subscribe LoadData to their save and delete events so the grid refreshes after either one.
Imports VALRENO.Utilities
Imports System.Data.OleDb
Imports System.IO

Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Deletes every blank return of the current entity after two confirmations; LoadData runs
    ''' after the outer If, so the grid is reloaded even when the user answers No or Cancel.
    ''' </summary>
    Private Sub DeleteBlankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBlankToolStripMenuItem.Click
        If MsgBox("Are you sure you want to delete All Blanks F480.6X Returns?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox("Once you delete this Return all information will be lost. Do you want to continue?", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                ' The adapter must use the control's shared connection before FillBlanks, because
                ' the same adapter then issues each DeleteForm call.
                TblF4806XTableAdapter.Connection = Connection
                ' FillBlanks replaces the contents of tblF4806X with only the blank returns for
                ' EntityID, so the loop below deletes exactly those rows.
                TblF4806XTableAdapter.FillBlanks(DsClientData.tblF4806X, EntityID)
                Dim Progress = New VALRENO.Utilities.ProgressBar("Deleting Blanks Returns", 0, 100, 1)
                Try
                    ' The bar's maximum is the row count plus two; it advances once before the
                    ' loop and once per deleted row. For example, 3 blanks give a maximum of 5 and
                    ' 4 steps.
                    Progress.progressMax = 2 + DsClientData.tblF4806X.Rows.Count
                    Progress.Show()
                    Progress.IncreaseProgress()
                    For Each DR As dsClientData.tblF4806XRow In DsClientData.tblF4806X.Rows
                        Progress.IncreaseProgress()
                        TblF4806XTableAdapter.DeleteForm(DR.F4806XID)
                    Next
                    Progress.Close()
                Catch ex As Exception
                    Progress.Close()
                    ErrorHandler(ex)
                End Try
            End If
        End If
        LoadData()
    End Sub

    ''' <summary>
    ''' Imports payee returns from an Excel sheet whose first row holds the column headers
    ''' (HDR.Yes).
    ''' </summary>
    Private Sub ExToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExToolStripMenuItem.Click
        CloseAllOpenedForms(TaxReturn)

        Dim MyImportFromExcel As New ImportFromExcel(Nothing, HDR.Yes)
        ' The empty typed table serves two purposes: it is the column template that IsValidLayout
        ' checks against, and it is the table that receives the rows once the check passes.
        Dim ImportData As New dsImport.F4806XImportLayoutDataTable

        MyImportFromExcel.ImportData()

        ' When Imported is false, an error is reported only if HasErrors is set; if neither flag
        ' is set, the handler does nothing.
        If MyImportFromExcel.Imported Then
            If Not MyImportFromExcel.IsValidLayout(ImportData) Then
                ' MissingColumns lists the layout columns absent from the sheet, shown after a
                ' message in English or Spanish as chosen by GetTextLanguage.
                MsgBox(GetTextLanguage("Please verify the import layout you are using. Missing columns: ", "Verifique el Import Layout que está utilizando. Columnas ausentes: ") & MyImportFromExcel.MissingColumns, MsgBoxStyle.Critical, "Invalid Import Layout")
            Else
                Try
                    ' Load pulls the rows from the importer's in-memory table through a data
                    ' reader; the importer reference is then dropped before processing starts.
                    ImportData.Load(MyImportFromExcel.theData.CreateDataReader)
                    MyImportFromExcel = Nothing

                    ProcessPayeeImportData(ImportData, ImportSourceEnum.Excel)
                Catch ex As Exception
                    ErrorHandler(ex)
                End Try
            End If
        ElseIf MyImportFromExcel.HasErrors Then
            ErrorHandler(MyImportFromExcel.returnedException)
        End If
    End Sub

    ''' <summary>
    ''' Imports payee returns from a delimited text file through the Jet OLE DB text driver.
    ''' </summary>
    Private Sub TexttxtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexttxtToolStripMenuItem.Click
        Dim MyOpenFileDialog As New OpenFileDialog

        MyOpenFileDialog.CheckFileExists = True
        MyOpenFileDialog.CheckPathExists = True
        MyOpenFileDialog.DefaultExt = ".txt"
        MyOpenFileDialog.Filter = "Text File (*.txt)|*.txt"
        MyOpenFileDialog.Multiselect = False
        MyOpenFileDialog.Title = "Import from Text"
        MyOpenFileDialog.ValidateNames = True
        If MyOpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim MyDataSet As New dsImport

            Dim NumRecords As Integer

            Dim MyDataAdapter As OleDbDataAdapter
            Dim MyCommand As OleDbCommand

            Using MyTextConnection As New OleDbConnection
            ' With the text driver, Data Source is the folder, not the file, and each file in it
            ' is queried as a table; HDR=Yes makes the first line supply the column names.
            MyTextConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.GetDirectoryName(MyOpenFileDialog.FileName) & ";Extended Properties=""text;HDR=Yes;"";"
            MyTextConnection.Open()

            ' Both branches make the same call, so the host type does not change the result here.
            ' The call runs before the select, so whatever it prepares for that file in the folder
            ' is in place when the driver reads it.
            If MyHostType = ReturnType.IEL Then
                CreateSchemaFile(False, Path.GetDirectoryName(MyOpenFileDialog.FileName), Path.GetFileName(MyOpenFileDialog.FileName))
            Else
                CreateSchemaFile(False, Path.GetDirectoryName(MyOpenFileDialog.FileName), Path.GetFileName(MyOpenFileDialog.FileName))
            End If

            ' The bracketed file name, such as [payees.txt], is the table name the text driver
            ' expects.
            MyCommand = New OleDbCommand("Select * From [" & Path.GetFileName(MyOpenFileDialog.FileName) & "]", MyTextConnection)

            MyDataAdapter = New OleDbDataAdapter
            MyDataAdapter.SelectCommand = MyCommand
            ' Filling the typed F4806XImportLayout table maps the text columns by name onto the
            ' same layout the Excel import uses, so ProcessPayeeImportData can handle both
            ' sources.
            MyDataAdapter.Fill(MyDataSet.F4806XImportLayout)

            NumRecords = MyDataSet.F4806XImportLayout.Rows.Count

            ' An empty file only produces a warning; ProcessPayeeImportData is never called with
            ' zero rows.
            If NumRecords > 0 Then
                ProcessPayeeImportData(MyDataSet.F4806XImportLayout, ImportSourceEnum.Other)
            Else
                MsgBox(GetTextLanguage("There is no information for import.", "No se encontró información válida para importar."), MsgBoxStyle.Exclamation, "Warning")
            End If
            End Using

        End If
    End Sub

    ''' <summary>
    ''' Opens the batch import dialog for the selected form type and reloads the grid for EntityID
    ''' only when it returns OK.
    ''' </summary>
    Private Sub BatchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchToolStripMenuItem.Click
        CloseAllOpenedForms(TaxReturn)

        Dim FormType As String
        ' Only the base codes are mapped, for example "3" becomes "480.6B"; any other value, such
        ' as a correction code like "3c", leaves FormType as Nothing when the dialog is built.
        Select Case cmbFormType.SelectedValue
            Case "2"
                FormType = "480.6A"
            Case "3"
                FormType = "480.6B"
            Case "5"
                FormType = "480.6C"
            Case "X"
                FormType = "480.6D"
        End Select

        Dim MyImportBatch As New frmImportBatch(TaxReturn, FormType)
        If MyImportBatch.ShowDialog = DialogResult.OK Then
            LoadData(EntityID)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the return from the entity's transactions for the whole current tax year, after one
    ''' confirmation.
    ''' </summary>
    Private Sub TransferAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransferAllToolStripMenuItem.Click
        If MsgBox("Do you want to transfer all transactions and replace all existing data?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            ' The period is passed as strings; for CurrentTaxYear 2011 it runs from "1/1/2011" to
            ' "12/31/2011". At most one of the four flags is true: for "5" only the third is true,
            ' and for a correction code such as "5c" all four are false.
            If FillReturn(TaxReturn, EntityID, "1/1/" & CurrentTaxYear, "12/31/" & CurrentTaxYear, cmbFormType.SelectedValue = "2", cmbFormType.SelectedValue = "3", cmbFormType.SelectedValue = "5", cmbFormType.SelectedValue = "X") Then
                LoadData(EntityID)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the correction selector for the base form type of the combo value.
    ''' </summary>
    Private Sub AddCorrToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCorrToolStripButton1.Click
        CloseAllOpenedForms(TaxReturn)
        ' Strings.Left keeps only the first character, so "2c" and "2" both pass "2" and "Xc"
        ' passes "X".
        Dim frmCorr As New frmPayeeSelectCorr(TaxReturn, Strings.Left(cmbFormType.SelectedValue, 1))
        ' The DialogResult is converted to Boolean, so any result other than None counts as true
        ' and reloads the grid.
        If frmCorr.ShowDialog Then
            LoadData()
        End If

    End Sub

    ''' <summary>
    ''' Saves the embedded Excel import template to a path the user picks; this is the sheet the
    ''' Excel import validates against.
    ''' </summary>
    Private Sub ImportLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportLayoutToolStripMenuItem.Click
        Dim strFileName As String = ""
        Dim MySaveFileDialog As New SaveFileDialog()

        MySaveFileDialog.DefaultExt = ".xls"
        MySaveFileDialog.Filter = ""
        MySaveFileDialog.CheckPathExists = True
        MySaveFileDialog.Filter = "Excel File (*.xls)|*.xls"
        MySaveFileDialog.Title = "Generate Excel Template"

        If MySaveFileDialog.ShowDialog = DialogResult.OK Then
            ' The false append flag overwrites an existing file at that path instead of adding to
            ' it.
            My.Computer.FileSystem.WriteAllBytes(MySaveFileDialog.FileName, My.Resources.Import_4806X_rev_20080124, False)
        End If
    End Sub

    ''' <summary>
    ''' Assigns control numbers to each form type in a fixed order: A ("2"), then B ("3"), C ("5")
    ''' and D ("X").
    ''' </summary>
    Private Sub SetControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetControlNumbersToolStripMenuItem.Click
        Dim MyElectronicFiling As New ElectronicFiling(TaxReturn)
        Dim MyControlnumbers As New ControlNumbers(TaxReturn)

        ' Each type is assigned only after its own validation passes and only if every earlier
        ' type succeeded. A failed validation or assignment stops the chain quietly, while numbers
        ' already assigned to earlier types remain.
        If MyElectronicFiling.ValidF4806A Then
            If Not MyControlnumbers.AssignControlNumbers("2") Then
                Exit Sub
            End If
            If MyElectronicFiling.ValidF4806B Then
                If Not MyControlnumbers.AssignControlNumbers("3") Then
                    Exit Sub
                End If
                If MyElectronicFiling.ValidF4806C Then
                    If Not MyControlnumbers.AssignControlNumbers("5") Then
                        Exit Sub
                    End If
                    If MyElectronicFiling.ValidF4806D Then
                        If Not MyControlnumbers.AssignControlNumbers("X") Then
                            Exit Sub
                        End If
                        ' The success message and the reload happen only when all four types
                        ' validate and are assigned.
                        MsgBox("Control Numbers Assigned Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
                        LoadData()
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clicking the social security cell of a data row opens or switches the editor for that
    ''' return. It acts only when exactly one row is selected, and the ID is read from that selected
    ''' row rather than from e.RowIndex.
    ''' </summary>
    Private Sub FormsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FormsDataGridView.CellContentClick
        If e.ColumnIndex = SocialSecurityNo.Index And e.RowIndex <> -1 AndAlso Me.FormsDataGridView.SelectedRows.Count = 1 Then
            Dim F4806XID As Integer
            F4806XID = Me.FormsDataGridView.SelectedRows(0).Cells(Me.F4806XID.Name).Value

            ' Total counts how many editors of the selected type are open in the return's
            ' container; the count decides whether an existing editor is reused.
            Dim Total As Integer = 0
            Select Case cmbFormType.SelectedValue
                Case "2"
                    Dim MyF4806A As frmF4806A_v11
                    ' Only form 480.6A looks for its editor in a host-specific container (MyHost1,
                    ' MyHost2 or MyHost3, by host type); every other type uses TaxReturnContainer.
                    If MyHostType = ReturnType.ANNUAL Then
                        For Each MyControl As UserControl In MyHost1.TaxReturnContainer(TaxReturn).Controls
                            If TypeOf MyControl Is frmF4806A_v11 Then
                                Total += 1
                                MyF4806A = DirectCast(MyControl, frmF4806A_v11)
                            End If
                        Next
                    ElseIf MyHostType = ReturnType.PARENT Then
                        For Each MyControl As UserControl In MyHost2.TaxReturnContainer(TaxReturn).Controls
                            If TypeOf MyControl Is frmF4806A_v11 Then
                                Total += 1
                                MyF4806A = DirectCast(MyControl, frmF4806A_v11)
                            End If
                        Next
                    Else
                        For Each MyControl As UserControl In MyHost3.TaxReturnContainer(TaxReturn).Controls
                            If TypeOf MyControl Is frmF4806A_v11 Then
                                Total += 1
                                MyF4806A = DirectCast(MyControl, frmF4806A_v11)
                            End If
                        Next
                    End If
                    ' With exactly one editor open, it is reused. If it already shows this ID
                    ' nothing happens; otherwise it switches records only when CloseForm returns
                    ' true. With zero or several editors open, all are closed and a fresh one is
                    ' opened.
                    If Total = 1 Then
                        If MyF4806A.theF4806XID <> F4806XID Then
                            If MyF4806A.CloseForm Then MyF4806A.ReloadData(F4806XID)
                        End If
                    Else
                        CloseAllOpenedForms(TaxReturn)
                        Dim NewF4806A As New frmF4806A_v11(TaxReturn, F4806XID)
                        ' Subscribing LoadData to both events keeps the grid in step with saves
                        ' and deletions made in the editor; the same wiring is repeated in every
                        ' case below.
                        AddHandler NewF4806A.OnSaveData, AddressOf LoadData
                        AddHandler NewF4806A.OnDeleted, AddressOf LoadData

                        OpenaForm(TaxReturn, NewF4806A)
                    End If
                ' Each remaining case repeats the same reuse-or-open pattern for its own editor
                ' type.
                Case "2c"
                    Dim MyF4806AC As frmF4806AC_v11
                    For Each MyControl As UserControl In TaxReturnContainer(TaxReturn).Controls
                        If TypeOf MyControl Is frmF4806AC_v11 Then
                            Total += 1
                            MyF4806AC = DirectCast(MyControl, frmF4806AC_v11)
                        End If
                    Next
                    If Total = 1 Then
                        If MyF4806AC.theF4806XID <> F4806XID Then
                            If MyF4806AC.CloseForm Then MyF4806AC.ReloadData(F4806XID)
                        End If
                    Else
                        CloseAllOpenedForms(TaxReturn)
                        Dim NewF4806AC As New frmF4806AC_v11(TaxReturn, F4806XID)
                        AddHandler NewF4806AC.OnSaveData, AddressOf LoadData
                        AddHandler NewF4806AC.OnDeleted, AddressOf LoadData

                        OpenaForm(TaxReturn, NewF4806AC)
                    End If
                Case "3"
                    Dim MyF4806B As frmF4806B_v11
                    For Each MyControl As UserControl In TaxReturnContainer(TaxReturn).Controls
                        If TypeOf MyControl Is frmF4806B_v11 Then
                            Total += 1
                            MyF4806B = DirectCast(MyControl, frmF4806B_v11)
                        End If
                    Next
                    If Total = 1 Then
                        If MyF4806B.theF4806XID <> F4806XID Then
                            If MyF4806B.CloseForm Then MyF4806B.ReloadData(F4806XID)
                        End If
                    Else
                        CloseAllOpenedForms(TaxReturn)

                        Dim NewF4806B As New frmF4806B_v11(TaxReturn, F4806XID)
                        AddHandler NewF4806B.OnSaveData, AddressOf LoadData
                        AddHandler NewF4806B.OnDeleted, AddressOf LoadData

                        OpenaForm(TaxReturn, NewF4806B)
                    End If
                Case "3c"
                    Dim MyF4806BC As frmF4806BC_v11
                    For Each MyControl As UserControl In TaxReturnContainer(TaxReturn).Controls
                        If TypeOf MyControl Is frmF4806BC_v11 Then
                            Total += 1
                            MyF4806BC = DirectCast(MyControl, frmF4806BC_v11)
                        End If
                    Next
                    If Total = 1 Then
                        If MyF4806BC.theF4806XID <> F4806XID Then
                            If MyF4806BC.CloseForm Then MyF4806BC.ReloadData(F4806XID)
                        End If
                    Else
                        CloseAllOpenedForms(TaxReturn)

                        Dim NewF4806BC As New frmF4806BC_v11(TaxReturn, F4806XID)
                        AddHandler NewF4806BC.OnSaveData, AddressOf LoadData
                        AddHandler NewF4806BC.OnDeleted, AddressOf LoadData

                        OpenaForm(TaxReturn, NewF4806BC)
                    End If
                Case "5"
                    Dim MyF4806C As frmF4806C_v11
                    For Each MyControl As UserControl In TaxReturnContainer(TaxReturn).Controls
                        If TypeOf MyControl Is frmF4806C_v11 Then
                            Total += 1
                            MyF4806C = DirectCast(MyControl, frmF4806C_v11)
                        End If
                    Next
                    If Total = 1 Then
                        If MyF4806C.theF4806XID <> F4806XID Then
                            If MyF4806C.CloseForm Then MyF4806C.ReloadData(F4806XID)
                        End If
                    Else
                        CloseAllOpenedForms(TaxReturn)

                        Dim NewF4806C As New frmF4806C_v11(TaxReturn, F4806XID)
                        AddHandler NewF4806C.OnSaveData, AddressOf LoadData
                        AddHandler NewF4806C.OnDeleted, AddressOf LoadData

                        OpenaForm(TaxReturn, NewF4806C)
                    End If
                Case "5c"
                    Dim MyF4806CC As frmF4806CC_v11
                    For Each MyControl As UserControl In TaxReturnContainer(TaxReturn).Controls
                        If TypeOf MyControl Is frmF4806CC_v11 Then
                            Total += 1
                            MyF4806CC = DirectCast(MyControl, frmF4806CC_v11)
                        End If
                    Next
                    If Total = 1 Then
                        If MyF4806CC.theF4806XID <> F4806XID Then
                            If MyF4806CC.CloseForm Then MyF4806CC.ReloadData(F4806XID)
                        End If
                    Else
                        CloseAllOpenedForms(TaxReturn)

                        Dim NewF4806CC As New frmF4806CC_v11(TaxReturn, F4806XID)
                        AddHandler NewF4806CC.OnSaveData, AddressOf LoadData
                        AddHandler NewF4806CC.OnDeleted, AddressOf LoadData

                        OpenaForm(TaxReturn, NewF4806CC)
                    End If
                Case "X"
                    ' The D-type editors exist only for tax year "2011", using the v10 form; for
                    ' any other year a click on a D row opens nothing.
                    Select Case CurrentTaxYear
                        Case "2011"
                            Dim MyF4806Dv2011 As frmF4806D_v10
                            For Each MyControl As UserControl In TaxReturnContainer(TaxReturn).Controls
                                If TypeOf MyControl Is frmF4806D_v10 Then
                                    Total += 1
                                    MyF4806Dv2011 = DirectCast(MyControl, frmF4806D_v10)
                                End If
                            Next
                            If Total = 1 Then
                                If MyF4806Dv2011.theF4806XID <> F4806XID Then
                                    If MyF4806Dv2011.CloseForm Then MyF4806Dv2011.ReloadData(F4806XID)
                                End If
                            Else
                                CloseAllOpenedForms(TaxReturn)

                                Dim NewF4806Dv2011 As New frmF4806D_v10(TaxReturn, F4806XID)
                                AddHandler NewF4806Dv2011.OnSaveData, AddressOf LoadData
                                AddHandler NewF4806Dv2011.OnDeleted, AddressOf LoadData

                                OpenaForm(TaxReturn, NewF4806Dv2011)
                            End If

                    End Select
                ' Same year rule for D corrections: only "2011" opens the correction editor.
                Case "Xc"
                    Select Case CurrentTaxYear
                        Case "2011"
                            Dim MyF4806Dcv2011 As frmF4806Dc_v10
                            For Each MyControl As UserControl In TaxReturnContainer(TaxReturn).Controls
                                If TypeOf MyControl Is frmF4806Dc_v10 Then
                                    Total += 1
                                    MyF4806Dcv2011 = DirectCast(MyControl, frmF4806Dc_v10)
                                End If
                            Next
                            If Total = 1 Then
                                If MyF4806Dcv2011.theF4806XID <> F4806XID Then
                                    If MyF4806Dcv2011.CloseForm Then MyF4806Dcv2011.ReloadData(F4806XID)
                                End If
                            Else
                                CloseAllOpenedForms(TaxReturn)

                                Dim NewF4806Dcv2011 As New frmF4806Dc_v10(TaxReturn, F4806XID)
                                AddHandler NewF4806Dcv2011.OnSaveData, AddressOf LoadData
                                AddHandler NewF4806Dcv2011.OnDeleted, AddressOf LoadData

                                OpenaForm(TaxReturn, NewF4806Dcv2011)
                            End If

                    End Select
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Runs for every painted cell and checks the row's Amended cell, so all cells of an amended
    ''' row get a yellow background.
    ''' </summary>
    Private Sub FormsDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles FormsDataGridView.CellFormatting
        Dim MyFunctions As New VALRENO.Utilities.Functions

        ' IsNull is called on a new Functions instance each time; a non-null Amended value marks
        ' the row as amended.
        If Not MyFunctions.IsNull(FormsDataGridView.Rows(e.RowIndex).Cells(Amended.Name).Value) Then
            e.CellStyle.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Toggles the shared selectAllRecords flag and writes it to every row's checkbox, so clicks
    ''' alternate between select-all and clear-all. Starting from False, the first click checks
    ''' every row.
    ''' </summary>
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        selectAllRecords = Not selectAllRecords
        For Each MyRow As DataGridViewRow In Me.FormsDataGridView.Rows
            ' Rows checked or cleared by hand are overwritten, since the flag does not read the
            ' current checkbox states.
            MyRow.Cells(optSelected.Index).Value = selectAllRecords
        Next
    End Sub
End Class
