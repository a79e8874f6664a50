' Sets up the grid-based navigation control for one return and wires its toolbar and menu
' commands. The constructor reads the connection and entity ID from the return object, whose
' concrete type depends on modUtilities.MyHostType, and then calls LoadData to fill the grid table
' for that entity. Most commands reuse Me.Connection and Me.EntityID, so both must be set before
' LoadData or any command runs. Adding a payee opens a form whose save and delete events call
' LoadData again, which keeps the grid in step with the database. Printing, rounding and
' control-number resets each build their own table adapters and datasets on the same connection.
Imports VALRENO.Utilities

Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Set only in the IEL branch of the constructor. In the other branches it stays False, so
    ''' GetTextLanguage returns the Spanish text.
    ''' </summary>
    Dim ENGLanguage As Boolean = False
    Private selectAllRecords As Boolean = False
    ''' <summary>
    ''' Helper instance used by RoundTruncateAmountsToolStripMenuItem_Click to round each amount
    ''' column.
    ''' </summary>
    Private cls As New VALRENO.Utilities.Functions

    ''' <summary>
    ''' Accepts the return as Object and casts it by host type: ANNUAL expects AnnualTaxReturn,
    ''' PARENT expects PayrollTaxReturn, and any other host type falls to IELTaxReturn. An object of
    ''' the wrong type makes CType throw. Each branch assigns Connection and EntityID before
    ''' LoadData, which depends on both.
    ''' </summary>
    Sub New(ByVal theTaxReturn As Object)


        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ''Store the tax return
        Me.TaxReturn = theTaxReturn
        If modUtilities.MyHostType = modUtilities.ReturnType.ANNUAL Then
            With CType(theTaxReturn, AnnualTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
            ' Subscribes to the host's entity-change event. MyHost1 is used for the ANNUAL host
            ' and MyHost2 for the PARENT host, while the IEL branch subscribes to neither.
            AddHandler modUtilities.MyHost1.OnEntitySelectedChanged, AddressOf MainFormParent_OnEntitySelectedChanged
            FromExistingPayeeToolStripMenuItem.Visible = False
        ElseIf modUtilities.MyHostType = modUtilities.ReturnType.PARENT Then
            With CType(theTaxReturn, PayrollTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
            AddHandler modUtilities.MyHost2.OnEntitySelectedChanged, AddressOf MainFormParent_OnEntitySelectedChanged
        Else
            With CType(theTaxReturn, IELTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
            ' The culture's language is compared, so a specific culture such as "en-US" keeps English.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
            ' Only the IEL branch makes the print toolstrip visible. The other branches leave it
            ' as the designer set it.
            PrintToolstrip.Visible = True
        End If
        ''load data on the grid
        LoadData()

        'set the dock style
        Me.Dock = DockStyle.Fill

        'disable menu option in demo version
        If modUtilities.MyIsDemo Then
            AssignControlNumbersToolStripMenuItem.Enabled = False
        End If

        'show legal print option only for inhouse version
        PrintLegalPageBAndCCopyToolStripMenuItem.Visible = My.Settings.InHouse

    End Sub

    ''' <summary>
    ''' Fills DsClientData.tblF499R2W2GridView with the rows for Me.EntityID through the grid-view
    ''' adapter. Any exception goes to MyErrorHandler and does not propagate, so callers such as
    ''' event handlers carry on. AddNewPayee also hooks this method to the form's save and delete
    ''' events.
    ''' </summary>
    Private Sub LoadData()
        'updated grid using custom select query
        Try
            'set the connections for the table adapter
            Me.TblF499R2W2GridViewTableAdapter.Connection = Me.Connection

            'fill the table adapter
            Me.TblF499R2W2GridViewTableAdapter.Fill(Me.DsClientData.tblF499R2W2GridView, Me.EntityID)
        Catch ex As Exception
            modUtilities.MyErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a new placeholder item each time it is read: the item text appears in bold and the
    ''' hint is added as a second subitem in italics. UseItemStyleForSubItems is False so that the
    ''' subitem keeps its own font.
    ''' </summary>
    Private ReadOnly Property NoQuarter() As ListViewItem
        Get
            'create a new list view item and return
            Dim NewLvi As New ListViewItem
            With NewLvi
                .Name = "NONE"
                .Text = "No Forms Created"
                .UseItemStyleForSubItems = False
                .Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                Dim lvsiA As New ListViewItem.ListViewSubItem
                lvsiA.Text = "Double Click or Press Add to Create Form"
                lvsiA.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Italic)
                .SubItems.Add(lvsiA)
            End With
            Return NewLvi
        End Get
    End Property

    ''' <summary>
    ''' Asks for confirmation first; if the user declines, nothing happens. Otherwise it reloads the
    ''' grid, closes the forms open for the return, and opens a form for the given EmployeeID,
    ''' sending any exception to MyErrorHandler.
    ''' </summary>
    Private Sub CreateForm(ByVal EmployeeID As Integer)
        If MsgBox(String.Format("Do you wish to create new F480.6A Form?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            Try
                'set the connections for the table adapter
                Me.TblF499R2W2TableAdapter.Connection = Me.Connection

                'refresh data
                LoadData()

                'close any windows opened
                modUtilities.CloseOpenedForms(Me.TaxReturn)

                ''Open a new 499R2/W2 form
                Dim NewF499R2W2Form As New frmF499W2_rev11(Me.TaxReturn, EmployeeID)

                ''open form
                modUtilities.OpenaForm(Me.TaxReturn, NewF499R2W2Form)
            Catch ex As Exception
                modUtilities.MyErrorHandler(ex)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Chooses between the two strings by ENGLanguage, so the English text is returned only for an
    ''' IEL host with an English UI culture.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        Return IIf(ENGLanguage, parEnglishText, parSpanishText)
    End Function

    ''' <summary>
    ''' Builds the date range as the strings "1/1/" and "12/31/" followed by MyCurrentTaxYear, so
    ''' the whole current tax year is transferred.
    ''' </summary>
    Private Sub TransferButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'transfer the current tax return data from payroll
        modTransferToReturn.FillReturn(Me.TaxReturn, Me.EntityID, "1/1/" & modUtilities.MyCurrentTaxYear, "12/31/" & modUtilities.MyCurrentTaxYear)

    End Sub

    ''' <summary>
    ''' Closes open forms, runs the Excel import, and checks the imported columns against
    ''' F499R2W2ImportLayoutDataTable. A matching table is handed to ProcessPayeeImportData with the
    ''' Excel source. When Imported is False, an error is reported only if HasErrors is set, so an
    ''' import that ends without errors does nothing.
    ''' </summary>
    Private Sub ExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelToolStripMenuItem.Click
        'close any windows opened
        modUtilities.CloseOpenedForms(Me.TaxReturn)

        'import from excel
        Dim myImport As New ImportFromExcel
        Dim DsTransferLayout As New dsImport.F499R2W2ImportLayoutDataTable


        'import data from excel
        myImport.ImportData()

        'check if we imported the data
        If myImport.Imported Then
            ' On a layout mismatch, the missing column names are shown and nothing is loaded or
            ' processed.
            If Not myImport.IsValidLayout(DsTransferLayout) Then
                MsgBox("Please verify the import layout you are using. Missing columns: " & myImport.MissingColumns, MsgBoxStyle.Exclamation, "Invalid Import Layout")
                Exit Sub
            End If

            'try to reader the data from excel
            Try
                ' Loads the imported rows into the typed layout table through a data reader.
                ' Errors in loading or processing go to MyErrorHandler.
                DsTransferLayout.Load(myImport.theData.CreateDataReader)
                myImport = Nothing
                ProcessPayeeImportData(DsTransferLayout, ImportSourceEnum.Excel)

            Catch ex As Exception
                modUtilities.MyErrorHandler(ex)
            End Try


        Else
            'handle error
            If myImport.HasErrors Then
                modUtilities.MyErrorHandler(myImport.returnedException)
            End If
        End If
    End Sub

    Private Sub FromExistingPayeeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromExistingPayeeToolStripMenuItem.Click
        AddExistingPayee()
    End Sub

    ''' <summary>
    ''' For the IEL host, refuses to open a new form once the grid already holds MAX_RECORDS or more
    ''' rows. For example, with a limit of 50, the fiftieth row blocks the next add. Both the save
    ''' and delete events of the new form refresh the grid through LoadData.
    ''' </summary>
    Private Sub AddNewPayee()
        'close any windows opened
        modUtilities.CloseOpenedForms(Me.TaxReturn)

        'Open a new 499R2/W2 Form 
        If modUtilities.MyHostType = modUtilities.ReturnType.IEL Then
            If Me.DsClientData.tblF499R2W2GridView.Count >= Me.MAX_RECORDS Then
                MsgBox("Usted ha llegado al máximo de records permitidos.", MsgBoxStyle.Critical, "Aviso al Usuario")
                Exit Sub
            End If
        End If

        Dim NewF499R2W2Form As New frmF499W2_rev11(Me.TaxReturn)
        'add handler to add and delete 
        AddHandler NewF499R2W2Form.OnSaveData, AddressOf LoadData
        AddHandler NewF499R2W2Form.OnDeleted, AddressOf LoadData

        ''open form
        modUtilities.OpenaForm(Me.TaxReturn, NewF499R2W2Form)
    End Sub

    ''' <summary>
    ''' The split button and the blank-form menu item both lead to AddNewPayee.
    ''' </summary>
    Private Sub AddButton_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.ButtonClick
        AddNewPayee()
    End Sub

    Private Sub BlanFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlanFormToolStripMenuItem.Click
        AddNewPayee()
    End Sub

    Private Sub PrintEmployersCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintEmployersCopyToolStripMenuItem.Click
        PrintD()
    End Sub

    Private Sub PrintSocialSecurityCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSocialSecurityCopyToolStripMenuItem.Click
        PrintOrig()
    End Sub

    ''' <summary>
    ''' Prints only the grid rows whose IsSelected is set. The report row for each selected form is
    ''' fetched and copied into a separate dataset, which is then sorted, given the company basic
    ''' info, and passed to PrintHaciendaCopy.
    ''' </summary>
    Private Sub PrintDepartmentOfTreasurysCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDepartmentOfTreasurysCopyToolStripMenuItem.Click
        ' Ends any pending grid edit so that it reaches the bound row before IsSelected is read.
        Me.FormsDataGridView.EndEdit()

        'set progress
        Dim pb As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        ' The maximum is one step per grid row plus five fixed steps, which matches the
        ' IncreaseProgress calls on the printing path. For example, 10 rows give a maximum of 15.
        pb.progressMax = 5 + Me.FormsDataGridView.Rows.Count
        pb.Show()

        'declare the printing class
        Dim PdfPrinter As Printpdf

        'Declar DS for print 
        Dim Ds As dsClientData

        'Initialize Variables
        Ds = New dsClientData

        ' Constraints are turned off so that imported rows and the later company fill are not
        ' checked against the dataset's constraints.
        Ds.EnforceConstraints = False
        Dim i As Integer = 0

        'increase progress
        pb.IncreaseProgress()

        'fill dataset first - just with the records Selected
        Dim TAPr As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
        TAPr.Connection = Me.Connection
        'increase progress
        pb.IncreaseProgress()

        For Each rowGrid As dsClientData.tblF499R2W2GridViewRow In Me.DsClientData.tblF499R2W2GridView
            'increase progress
            pb.IncreaseProgress()
            'check row is selected
            If rowGrid.IsSelected Then

                'Add Query to dataset
                TAPr.FillbyForm(Me.DsClientData.tblRptF499R2W2, rowGrid.F499R2W2ID)
                ' FillbyForm refills the shared report table for a single form, and row 0 of that
                ' result is copied into the print dataset. The counter i records how many rows
                ' were copied.
                Ds.tblRptF499R2W2.ImportRow(Me.DsClientData.tblRptF499R2W2.Rows(0))


                i += 1
            End If
        Next
        'increase progress
        pb.IncreaseProgress()

        ' When no row is selected, the progress bar closes, nothing is printed, and the user is
        ' asked to select a form.
        If i > 0 Then

            'sort Mytable here
            Dim dv As DataView = New DataView(Ds.tblRptF499R2W2)
            ' Reads the saved sort fields for the tblF499R2W2 table name, ordered by SortOrder.
            Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Me.Connection)
            da.SelectCommand.Parameters.AddWithValue("TableName", Me.DsClientData.tblF499R2W2.TableName)
            Dim SortStr As String = ""
            Me.DsClientData.tblSortSettings.Clear()
            da.Fill(Me.DsClientData.tblSortSettings)
            'increase progress
            pb.IncreaseProgress()
            ' Joins the field names with ", " and then cuts the trailing two characters, so fields
            ' A and B give "A, B". With no saved settings, the sort falls back to
            ' SocialSecurityNo.
            If Me.DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each tblSortRow As dsClientData.tblSortSettingsRow In Me.DsClientData.tblSortSettings.Rows
                    SortStr &= tblSortRow.FieldName & ", "
                Next
                SortStr = SortStr.Substring(0, SortStr.Length - 2)
                dv.Sort = SortStr
            Else 'add default sort order
                SortStr = "SocialSecurityNo"
                dv.Sort = SortStr

            End If


            'export to xml
            Dim tmpFile As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\tmpxml.xml"
            ' The sorted view is written to a temp XML file and read back into the cleared table,
            ' so the table rows follow the view's sort order. The write, the read and the delete
            ' each ignore their own errors.
            Try
                dv.ToTable.WriteXml(tmpFile)
            Catch : End Try
            'import xml
            Ds.tblRptF499R2W2.Clear()
            Try
                Ds.tblRptF499R2W2.ReadXml(tmpFile)
            Catch : End Try
            Try
                System.IO.File.Delete(tmpFile)
            Catch : End Try
            'done with sorting here

            'Fill the dataset for the Company
            Dim TACompany As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            TACompany.Connection = Me.Connection
            ' Fills tblBasicInfo for the entity into the same dataset, so the print call gets the
            ' company data together with the forms.
            TACompany.Fill(Ds.tblBasicInfo, Me.EntityID)

            PdfPrinter = New Printpdf
            PdfPrinter.PrintHaciendaCopy(Ds)
            'increase progress
            pb.IncreaseProgress()
            pb.Close()
        Else
            pb.Close()
            'no forms selected
            MsgBox("Please select at least one form to print", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, sets TransferAll to False and transfers the current tax year. The grid
    ''' reloads only when FillReturn returns True.
    ''' </summary>
    Private Sub TransferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransferToolStripMenuItem.Click
        If MsgBox("Do you want to transfer all transactions and replace all existing data?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            modTransferToReturn.TransferAll = False
            If modTransferToReturn.FillReturn(Me.TaxReturn, Me.EntityID, "1/1/" & modUtilities.MyCurrentTaxYear, "12/31/" & modUtilities.MyCurrentTaxYear) Then
                'load grid data
                LoadData()
            End If

        End If
    End Sub

    Private Sub EFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EFileToolStripMenuItem.Click

        ' Opens the electronic filing dialog modally only when the AllowCreateFile setting is on.
        If My.Settings.AllowCreateFile Then
            Dim NewFile As New frmElectronicFiling(Me.TaxReturn)
            NewFile.ShowDialog()
        Else
            'not available
            MsgBox("This option is not avalilable yet.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        End If
    End Sub

    Private Sub ExportToExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToExcelToolStripMenuItem.Click
        Dim NewExport As New frmExport(Me.TaxReturn)
        NewExport.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the success message only when ValidateW2 returns True. A False result produces no
    ''' message here.
    ''' </summary>
    Private Sub Validate499R2W2PRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Validate499R2W2PRToolStripMenuItem.Click
        Dim FValidate As New ElectronicFiling(Me.TaxReturn)
        If FValidate.ValidateW2 Then
            MsgBox("The 499R-2/W-2PR forms were successfully validated.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, resets the control numbers on the forms and then in the control-numbers
    ''' table, each through its own adapter on the shared connection. If the first call throws, the
    ''' second is skipped and the error goes to MyErrorHandler.
    ''' </summary>
    Private Sub ResetControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetControlNumbersToolStripMenuItem.Click
        If MsgBox("Are you sure you want to Reset Control Numbers  for all Returns?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then

            Try
                Dim TA As New dsClientDataTableAdapters.tblF499R2W2TableAdapter
                TA.Connection = Me.Connection
                TA.ResetCNonForm()
                'added This line to reset diskette Control Number. Done separately due to problems when resetting the control numbers only form.
                Dim TACN As New dsClientDataTableAdapters.tblControlNumbersTableAdapter
                TACN.Connection = Me.Connection
                TACN.ResetControlNumbers()
                MsgBox("Control Numbers were successfuly reseted.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            Catch ex As Exception
                modUtilities.MyErrorHandler(ex)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' After confirmation, loads every tblF499R2W2 row for the entity, rounds the listed amount
    ''' columns to 2 decimals with RoundBehaviorPAY as the mode, and writes the changes back with
    ''' Update.
    ''' </summary>
    Private Sub RoundTruncateAmountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoundTruncateAmountsToolStripMenuItem.Click
        If MsgBox("Are you sure you want to Round/Truncate all amounts in the Returns?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            Dim TAF499R2W2 As New dsClientDataTableAdapters.tblF499R2W2TableAdapter
            Dim DsRounding As New dsClientData
            TAF499R2W2.Connection = Me.Connection
            Me.Cursor = Cursors.WaitCursor

            Try

                'fill all tables
                TAF499R2W2.FillAll(DsRounding.tblF499R2W2, Me.EntityID)
                Dim theRow As dsClientData.tblF499R2W2Row

                ' Each row goes through the same fixed list of amount columns. A column not listed
                ' here is left unrounded.
                For Each theRow In DsRounding.tblF499R2W2.Rows

                    theRow.F499R2W2Allowances = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2Allowances, 2)
                    theRow.F499R2W2Commissions = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2Commissions, 2)
                    theRow.F499R2W2ContCODAPlans = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2ContCODAPlans, 2)
                    theRow.F499R2W2CostPensionAnnuity = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2CostPensionAnnuity, 2)
                    theRow.F499R2W2MedTaxWithheld = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2MedTaxWithheld, 2)
                    theRow.F499R2W2MedWagesTips = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2MedWagesTips, 2)
                    theRow.F499R2W2ReimbursedExpenses = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2ReimbursedExpenses, 2)
                    theRow.F499R2W2RetirementFund = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2RetirementFund, 2)
                    theRow.F499R2W2SalActNO324 = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2SalActNO324, 2)
                    theRow.F499R2W2SocSecTaxWithheld = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2SocSecTaxWithheld, 2)
                    theRow.F499R2W2SocSecTips = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2SocSecTips, 2)
                    theRow.F499R2W2SocSecWages = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2SocSecWages, 2)
                    theRow.F499R2W2TaxWithheld = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2TaxWithheld, 2)
                    theRow.F499R2W2Tips = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2Tips, 2)
                    theRow.F499R2W2UncMedTaxTips = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2UncMedTaxTips, 2)
                    theRow.F499R2W2UncSocSecTaxTips = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2UncSocSecTaxTips, 2)
                    theRow.F499R2W2Wages = cls.Round(My.Settings.RoundBehaviorPAY, theRow.F499R2W2Wages, 2)

                Next

                'update changes on the return
                TAF499R2W2.Update(DsRounding.tblF499R2W2)

                'inform user
                MsgBox("Succesfully Round/Truncated Amounts.", MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
            Catch ex As Exception
                modUtilities.MyErrorHandler(ex)
            End Try
            ' The cursor is restored after the Try block, so it resets whether or not an error
            ' occurred.
            Me.Cursor = Cursors.Default
        End If
    End Sub


End Class
