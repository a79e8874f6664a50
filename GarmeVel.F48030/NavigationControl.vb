' Shows the 480.30 form stored for one entity in a list view and lets the user create, open,
' delete, transfer into, validate, e-file and print it, and preview blank PDF templates. The
' constructor takes the file connection and entity ID from the host's return object, whose class
' is chosen by MyHostType. For ANNUAL and PARENT hosts it subscribes LoadData to the host's
' entity-selection event, so the list follows the selected entity. LoadData fills tblForms for the
' current entity and rebuilds the FormsGroup items. Create, delete and transfer actions change the
' database, call LoadData, and close or reopen the form window through CloseAllOpenedForms and
' OpenaForm. Every action reads the shared Connection and EntityID fields.
Public Partial Class NavigationControl

    ''' <summary>
    ''' Kept as Object and passed unchanged to the form window, the transfer, e-filing and printing
    ''' helpers; its concrete class depends on MyHostType.
    ''' </summary>
    Dim TaxReturn As Object
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer
    Dim ENGLanguage As Boolean = False

    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn

        ' Each branch casts theTaxReturn to the class for MyHostType; an object of another class
        ' makes CType throw InvalidCastException here.
        If MyHostType = ReturnType.ANNUAL Then
            With CType(theTaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With

            ' After this subscription, choosing another entity in the host reloads the list for
            ' that entity.
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
            ' The transfer-from-transactions menu is shown only for PARENT hosts.
            FromTransactionsToolStripMenuItem.Visible = False
        ElseIf MyHostType = ReturnType.PARENT Then
            With CType(theTaxReturn, InformativeTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With

            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
            FromTransactionsToolStripMenuItem.Visible = True
        Else
            With CType(theTaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With

            FromTransactionsToolStripMenuItem.Visible = False
            ' For IEL hosts the control is hidden, but LoadData below still runs, and for IEL it
            ' may transfer from returns and open the form.
            Me.Visible = False

        End If

        ' The first load uses the EntityID just read from the return object.
        LoadData()
        Me.Dock = DockStyle.Fill

    End Sub

#Region "Data Related Methods "

    ''' <summary>
    ''' The parameter shadows the EntityID field. The field is set to it, so create, delete,
    ''' transfer and print use the entity that was last loaded.
    ''' </summary>
    Private Sub LoadData(ByVal EntityID As Integer)
        Me.EntityID = EntityID

        Dim ListItem As ListViewItem
        ' Only form items are removed; items in the blank-return group stay in the list.
        For Each ListItem In QuartersListView.Items
            If ListItem.Group.Name = "FormsGroup" Then
                QuartersListView.Items.Remove(ListItem)
            End If
        Next

        ' A fill failure is reported, and the method goes on with whatever rows tblForms then
        ' holds.
        Try

            Me.TblFormsTableAdapter.Connection = Connection
            Me.TblFormsTableAdapter.Fill(Me.DsClientData.tblForms, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

        ' With no stored form, the "NONE" placeholder is shown; double-clicking it or pressing Add
        ' creates the form.
        If Me.DsClientData.tblForms.Rows.Count = 0 Then
            QuartersListView.Items.Add(NoQuarter)
        Else
            Dim dr As dsClientData.tblFormsRow
            For Each dr In Me.DsClientData.tblForms
                Dim NewListItem As New ListViewItem

                ' The key is "Q" plus the row's entity ID, so entity 12 gives "Q12"; the text uses
                ' the current tax year, not a value from the row.
                NewListItem.Name = "Q" & CInt(dr.EntityID)

                NewListItem.Text = "Year " & MyCurrentTaxYear


                NewListItem.Group = Me.QuartersListView.Groups.Item("FormsGroup")
                QuartersListView.Items.Add(NewListItem)
            Next
        End If

        If MyHostType = ReturnType.IEL Then
            ' A group's ListView property is the list that owns it, so this hides QuartersListView
            ' itself for IEL hosts.
            QuartersListView.Groups.Item("BlankReturnsGroup").ListView.Visible = False

            ' For IEL hosts every load tries the transfer from returns and opens the form window
            ' when the transfer succeeds.
            If TransferFromReturns(TaxReturn) = True Then
                Dim frm As frm48030_rev0907
                frm = New frm48030_rev0907(TaxReturn, EntityID)
                OpenaForm(TaxReturn, frm)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Reloads the entity already held in EntityID; create, delete and transfer actions call this
    ''' after changing the database.
    ''' </summary>
    Private Sub LoadData()
        LoadData(EntityID)

    End Sub

    ''' <summary>
    ''' Builds a new item on every read, so each use gets its own item to add to the list.
    ''' </summary>
    Private ReadOnly Property NoQuarter() As ListViewItem
        Get
            Dim NoQuarterItem As New ListViewItem
            NoQuarterItem.Name = "NONE"
            NoQuarterItem.Text = "No Forms Created"
            ' With this False, the subitem keeps its own italic font while the main text is bold.
            NoQuarterItem.UseItemStyleForSubItems = False
            NoQuarterItem.Font = New Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold)

            Dim SubQuarter As New ListViewItem.ListViewSubItem
            SubQuarter.Text = "Double Click or Press Add to Create Form"

            SubQuarter.Font = New Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Italic)
            NoQuarterItem.Group = Me.QuartersListView.Groups.Item("FormsGroup")

            NoQuarterItem.SubItems.Add(SubQuarter)

            Return NoQuarterItem
        End Get
    End Property

#End Region


#Region "Event Handlers"

    ''' <summary>
    ''' Allows one form per entity. It checks tblForms for the entity, inserts a row only when none
    ''' exists, reloads the list, closes open form windows and opens the new form.
    ''' </summary>
    Private Sub CreateForm(ByVal entity As Integer)

        Me.TblFormsTableAdapter.Connection = Connection
        Me.TblFormsTableAdapter.Fill(Me.DsClientData.tblForms, entity)

        If Me.DsClientData.tblForms.Rows.Count <= 0 Then
            Try
                Dim frm As frm48030_rev0907

                Me.TblFormsTableAdapter.InsertForm(entity)
                Me.TblFormsTableAdapter.Fill(Me.DsClientData.tblForms, entity)
                ' Reading Rows(0) throws if the insert left no row, and that exception goes to the
                ' Catch below.
                Dim dr As dsClientData.tblFormsRow = Me.DsClientData.tblForms.Rows(0)

                LoadData()
                CloseAllOpenedForms(TaxReturn)

                frm = New frm48030_rev0907(TaxReturn, entity)

                OpenaForm(TaxReturn, frm)

            Catch ex As Exception
                MyErrorHandler(ex)
            End Try
        Else
            MsgBox("You can only create one form by tax year.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If
    End Sub
    ''' <summary>
    ''' Form items open the existing form or, for the placeholder, create one. Items in other groups
    ''' preview a blank PDF template chosen by the item's position.
    ''' </summary>
    Private Sub QuartersListView_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles QuartersListView.DoubleClick
        Dim PrintPath As String


        ' The template folder rule is the same one PrintBlankToolStripMenuItem_Click uses.
        If MyHostType = ReturnType.ANNUAL Then
            ' The ANNUAL host takes templates from the folder named by replacing the last "ANN" in
            ' the path with "INFO". For example, C:\App\ANN becomes C:\App\INFO\Templates.
            PrintPath = VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath.ToString, "INFO") & "\Templates"
        Else
            PrintPath = MyApplicationPath.ToString & "\Templates"
        End If

        ' With no selection the double click does nothing.
        If QuartersListView.SelectedItems.Count > 0 Then
            Dim ListItem As ListViewItem = QuartersListView.SelectedItems(0)
            If ListItem.Group.Name = "FormsGroup" Then
                If ListItem.Name = "NONE" Then
                    CreateForm(EntityID)
                Else
                    Dim frmquarter As frm48030_rev0907
                    ' Open form windows are closed before a new window for the entity is opened.
                    CloseAllOpenedForms(TaxReturn)

                    frmquarter = New frm48030_rev0907(TaxReturn, EntityID)
                    OpenaForm(TaxReturn, frmquarter)
                End If
            Else
                'Print Blank Returns
                Dim PrintDoc As New VALRENO.Utilities.PDFClass.PrintDocumentInfo

                ' A table with one empty row and no columns gives the PDF manager one record with
                ' no fields, so the template is shown unfilled.
                PrintDoc.data = New DataTable
                PrintDoc.data.Rows.Add(PrintDoc.data.NewRow)
                ' Index is the item's position in the whole Items collection, so positions 0 to 2
                ' map to the instructions, rev0907 and rev1009 templates; any other position
                ' leaves template unset.
                Select Case ListItem.Index
                    Case 0
                        PrintDoc.template = PrintPath & "\F48030Instructions_rev0907.pdf"
                    Case 1
                        PrintDoc.template = PrintPath & "\F48030_rev0907.pdf"
                    Case 2
                        PrintDoc.template = PrintPath & "\F48030_rev1009.pdf"
                End Select

                Dim pdfman As New VALRENO.Utilities.PDFClass.PDFManager
                pdfman.AddDocument(PrintDoc)
                ' PDFManager reports failures through returnedException, which is checked after
                ' each step. Preview still runs after an AddDocument failure.
                If pdfman.returnedException IsNot Nothing Then
                    MyErrorHandler(pdfman.returnedException)
                End If

                pdfman.Preview()
                If pdfman.returnedException IsNot Nothing Then
                    MyErrorHandler(pdfman.returnedException)
                End If
            End If
        End If
    End Sub


    Private Sub FirstQuarterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CreateForm(EntityID)
    End Sub

    ''' <summary>
    ''' Deleting needs a selected form item other than the placeholder and two confirmations.
    ''' Selecting a template item or the placeholder does nothing, and having no selection shows a
    ''' message.
    ''' </summary>
    Private Sub DeleteQuarterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteQuarterButton.Click
        If QuartersListView.SelectedItems.Count > 0 Then
            Dim ListItem As ListViewItem = QuartersListView.SelectedItems(0)
            If ListItem.Group.Name = "FormsGroup" And ListItem.Name <> "NONE" Then
                If MsgBox(String.Format("Are you sure you want to delete the Form for the year " & MyCurrentTaxYear & "?"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                    If MsgBox("Once you delete this form all information will be lost. Do you want to continue?", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                        Try
                            Me.TblFormsTableAdapter.Connection = Connection
                            ' The row is removed by the EntityID field, not by the selected item's
                            ' key; the reload then shows the placeholder if no rows remain.
                            Me.TblFormsTableAdapter.DeleteForm(EntityID)
                            LoadData()
                            CloseAllOpenedForms(TaxReturn)
                        Catch ex As Exception
                            MyErrorHandler(ex)
                        End Try
                    End If
                End If
            End If
        Else
            MsgBox("Please select a form to delete.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If
    End Sub

    Private Sub ImportQuarterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportQuarterButton.Click
    End Sub

    Private Sub AddQuarterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddQuarterButton.Click
        CreateForm(EntityID)
    End Sub

    Private Sub Validate48030ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Validate48030ToolStripMenuItem.Click
        Dim ValidateF As New ElectronicFiling(TaxReturn)
        ' Only success is announced here; a False result shows nothing from this handler.
        If ValidateF.ValidF48030 Then
            MsgBox("There were no error founds on your 480.30", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If
    End Sub

    Private Sub EFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EFileToolStripMenuItem.Click

        Dim efile As New ElectronicFiling(TaxReturn)

        If efile.CreateDisk = False Then
            MsgBox("Error creating Electronic Filing", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' Prints one page of the form report for the current entity through Printpdf. The progress bar
    ''' is closed in Finally, also when a step throws or returns early.
    ''' </summary>
    Public Sub PrintReport(ByVal ReportPage As Integer)

        Dim pd As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        Try
        Dim PrintTax As New Printpdf(Me.TaxReturn)

        Dim reportDS As New dsClientData
        ' With constraints off, a lone imported row and the later tblBasicInfo rows can sit in the
        ' new dataset without enforcing relations or keys.
        reportDS.EnforceConstraints = False
        pd.IncreaseProgress()
        Dim RptTbl As New dsClientDataTableAdapters.tblRptF48030TableAdapter
        RptTbl.Connection = Connection
        pd.IncreaseProgress()
        ' Only the first row is printed. An empty result throws here and reaches the caller.
        RptTbl.Fill(Me.DsClientData.tblRptF48030, EntityID)
        reportDS.tblRptF48030.ImportRow(Me.DsClientData.tblRptF48030.Rows(0))

        pd.IncreaseProgress()
        Dim data As New DataView(reportDS.tblRptF48030)

        pd.IncreaseProgress()
        ' The row is written to a temporary XML file and read back into the report table. A
        ' write or read failure is reported and printing stops. A failed delete is ignored.
        Dim file As String = MyApplicationDataPath & "\tmpxml.xml"
        Try
            data.ToTable.WriteXml(file)
        Catch ex As Exception
            MyErrorHandler(ex)
            ' Returning inside the outer Try still runs its Finally, so the progress bar is
            ' closed.
            Return
        End Try
        reportDS.tblRptF48030.Clear()
        Try
            reportDS.tblRptF48030.ReadXml(file)
        Catch ex As Exception
            MyErrorHandler(ex)
            Return
        End Try
        Try
            IO.File.Delete(file)
        Catch
        End Try

        ' Basic information for the same entity is added to reportDS before Print receives the
        ' dataset and page number.
        Dim tblbasicinfo As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
        tblbasicinfo.Connection = Connection
        tblbasicinfo.Fill(reportDS.tblBasicInfo, EntityID)

        PrintTax.Print(reportDS, ReportPage)
        pd.IncreaseProgress()
        Finally
            pd.Close()
        End Try

    End Sub

    Private Sub Page1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Page1ToolStripMenuItem.Click
        ' Prints the first page of the report.
        PrintReport(1)
    End Sub

    Private Sub Page2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Page2ToolStripMenuItem.Click
        ' Prints the second page of the report.
        PrintReport(2)
    End Sub

    ''' <summary>
    ''' Previews the blank rev2311 template whatever is selected, using the same template folder
    ''' rule as the double click.
    ''' </summary>
    Private Sub PrintBlankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBlankToolStripMenuItem.Click
        Dim PrintPath As String
        If MyHostType = ReturnType.ANNUAL Then
            PrintPath = VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath.ToString, "INFO") & "\Templates"
        Else
            PrintPath = MyApplicationPath.ToString & "\Templates"
        End If

        Dim PrintDoc As New VALRENO.Utilities.PDFClass.PrintDocumentInfo

        PrintDoc.data = New DataTable
        PrintDoc.data.Rows.Add(PrintDoc.data.NewRow)

        PrintDoc.template = PrintPath & "\F48030_rev2311.pdf"

        Dim pdfman As New VALRENO.Utilities.PDFClass.PDFManager
        pdfman.AddDocument(PrintDoc)
        If pdfman.returnedException IsNot Nothing Then
            MyErrorHandler(pdfman.returnedException)
        End If

        pdfman.Preview()
        If pdfman.returnedException IsNot Nothing Then
            MyErrorHandler(pdfman.returnedException)
        End If
    End Sub


    Private Sub FromTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromTransactionsToolStripMenuItem.Click
        ' Open form windows are closed before the transfer replaces data. On success the list is
        ' reloaded and the form reopened; on failure nothing more happens here.
        If MsgBox("Are you sure you want to transfer from Transactions and replace any existing information?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            CloseAllOpenedForms(TaxReturn)
            If TransferFromTransactions(TaxReturn) = True Then
                MsgBox("Transfer Succesfull!", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                LoadData()
                Dim frm As frm48030_rev0907 = New frm48030_rev0907(TaxReturn, EntityID)
                OpenaForm(TaxReturn, frm)
            End If
        End If

    End Sub

    Private Sub From4806CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles From4806CToolStripMenuItem.Click
        ' Uses the same TransferFromReturns helper that LoadData calls automatically for IEL
        ' hosts. The confirmation, closing of windows and reopening follow the transactions
        ' transfer.
        If MsgBox("Are you sure you want to transfer from 480.6C and replace any existing information?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            CloseAllOpenedForms(TaxReturn)
            If TransferFromReturns(TaxReturn) = True Then
                MsgBox("Transfer Succesfull!", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                LoadData()
                Dim frm As frm48030_rev0907 = New frm48030_rev0907(TaxReturn, EntityID)
                OpenaForm(TaxReturn, frm)
            End If
        End If
    End Sub




#End Region

End Class
