' Lists the Form 480.5 summaries stored for one entity and lets the user create, open, delete or
' transfer them, or preview blank PDF templates. The constructor takes the connection and entity
' ID from the tax return for the current host type, then calls LoadData. LoadData refills tblForms
' and rebuilds both the FormsGroup items and the create menu. CreateForm and the delete button
' change stored rows and then call LoadData, so the list and menus match the table. Every path
' that opens a form first closes the opened forms, and each form item's Name carries its database
' ID after a "Q" prefix.
Imports VALRENO.Utilities

Public Class NavigationControl
    ''' <summary>
    ''' Kept as Object so it can be passed back to CloseAllOpenedForms, OpenaForm and
    ''' frm4805_rev0907 whichever host type supplied it.
    ''' </summary>
    Private TaxReturn As Object
    ''' <summary>
    ''' Taken from the tax return's FileConnection and assigned to the table adapter before fills,
    ''' inserts and deletes.
    ''' </summary>
    Private Connection As OleDb.OleDbConnection
    ''' <summary>
    ''' Set once in the constructor. LoadData() and the create and transfer paths read it, while
    ''' LoadData(Integer) lists whatever ID it is given.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' Only the IEL branch of the constructor changes this flag, and GetTextLanguage reads it.
    ''' </summary>
    Private ENGLanguage As Boolean = True
#Region "Constructor"
    ''' <summary>
    ''' MyHostType picks the class the tax return is read as. ANNUAL and PARENT also hook LoadData
    ''' to their host's entity-selection event so the list follows the selected entity. Any other
    ''' host type is handled as IEL.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            Dim PayrollTaxReturn As AnnualTaxReturn
            PayrollTaxReturn = theTaxReturn
            Connection = PayrollTaxReturn.FileConnection
            EntityID = PayrollTaxReturn.EntityID

            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData


        ElseIf MyHostType = ReturnType.PARENT Then
            Dim InformativeTaxReturn As InformativeTaxReturn

            InformativeTaxReturn = theTaxReturn
            Connection = InformativeTaxReturn.FileConnection
            EntityID = InformativeTaxReturn.EntityID

            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim IELTaxReturn As IELTaxReturn
            IELTaxReturn = theTaxReturn
            Connection = IELTaxReturn.FileConnection
            EntityID = IELTaxReturn.EntityID
            ' The culture's language decides, so "en-US" keeps English. For
            ' other hosts the field keeps its default of True.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If
        ' The first fill must come after Connection and EntityID are assigned, because LoadData()
        ' reads both.
        LoadData()
        Me.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Rebuilds the FormsGroup items from tblForms for the given ID. The parameter hides the
    ''' EntityID field, so the list shows the ID passed in while other methods keep using the field.
    ''' Items in other groups, the blank templates, are left in place.
    ''' </summary>
    Private Sub LoadData(ByVal EntityID As Integer)
        Dim items As ListViewItem
        ' Copying the items to a list first lets them be removed inside the loop without altering
        ' the sequence being walked.
        For Each items In QuartersListView.Items.Cast(Of ListViewItem).ToList()
            If items.Group.Name = "FormsGroup" Then
                QuartersListView.Items.Remove(items)
            End If
        Next
        ' A failed fill goes to MyErrorHandler, and the method carries on with whatever rows
        ' tblForms then holds.
        Try
            Me.TblFormsTableAdapter.Connection = Connection
            TblFormsTableAdapter.Fill(DsClientData.tblForms, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
        ' Every create item is shown first, then the loop hides the one for each stored form type,
        ' so a type can be created once per entity. For example, with 480.6A and 480.7C rows, only
        ' B, C, D and the second D item stay visible.
        AToolStripMenuItem.Visible = True
        BToolStripMenuItem.Visible = True
        CToolStripMenuItem.Visible = True
        DToolStripMenuItem.Visible = True
        CToolStripMenuItem1.Visible = True
        DToolStripMenuItem1.Visible = True
        ' An empty table gets the NONE placeholder instead, which a double-click turns into
        ' creating a 480.6A.
        If DsClientData.tblForms.Rows.Count = 0 Then
            QuartersListView.Items.Add(NoQuarter)

        Else
            Dim row As dsClientData.tblFormsRow

            For Each row In DsClientData.tblForms
                Dim Q As New ListViewItem
                ' The open, delete and transfer paths strip the "Q" to get the F4805ID back; ID 42
                ' gives "Q42".
                Q.Name = "Q" & row.F4805ID
                ' A type outside these six cases leaves the item text empty and hides no menu
                ' item.
                Select Case row.TypeOf480
                    Case DataLayer.FormType.F4806A
                        Q.Text = "F480.6A"
                        AToolStripMenuItem.Visible = False
                    Case DataLayer.FormType.F4806B
                        Q.Text = "F480.6B"
                        BToolStripMenuItem.Visible = False
                    Case DataLayer.FormType.F4806C
                        Q.Text = "F480.6C"
                        CToolStripMenuItem.Visible = False
                    Case DataLayer.FormType.F4806D
                        Q.Text = "F480.6D"
                        DToolStripMenuItem.Visible = False
                    Case DataLayer.FormType.F4807C
                        Q.Text = "F480.7C"
                        CToolStripMenuItem1.Visible = False
                    Case DataLayer.FormType.F4807D
                        Q.Text = "F480.7D"
                        DToolStripMenuItem1.Visible = False

                End Select

                Q.Group = QuartersListView.Groups("FormsGroup")
                QuartersListView.Items.Add(Q)
            Next

        End If
        If MyHostType = ReturnType.IEL Then
            ' The Add/Delete/Transfer strip stays: under IEL it is the only way to add or delete a summary.
            ' Forms are appended after the two designer items, so index 1 is the Rev. 0808 blank
            ' item on the first call only; later calls leave the forms in place.
            If QuartersListView.Items(1).Group.Name <> "FormsGroup" Then QuartersListView.Items(1).Remove()
            ' These two are hidden again on every reload under IEL, not only on the first.
            BasicSearchPanel.Visible = False
            NavigateBarCaption1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Returns Test in English or in Spanish depending of the language of the application
    ''' </summary>
    ''' <returns>Text in specified language</returns>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage = True Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function
    ''' <summary>
    ''' Reloads for the EntityID field. The constructor, CreateForm and the delete button call this
    ''' after rows change.
    ''' </summary>
    Private Sub LoadData()
        LoadData(EntityID)
    End Sub

#End Region

    ''' <summary>
    ''' Builds a new placeholder on each read. Its Name "NONE" is the value the click handlers test
    ''' for. UseItemStyleForSubItems is off so the sub-item keeps its own italic font.
    ''' </summary>
    Private ReadOnly Property NoQuarter() As ListViewItem
        Get
            Dim Q As New ListViewItem
            Q.Name = "NONE"
            Q.Text = "No Forms Created"
            Q.UseItemStyleForSubItems = False
            Q.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
            Dim subitems As New ListViewItem.ListViewSubItem()
            subitems.Text = "Double Click or Press Add to Create Form"
            subitems.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Italic)
            Q.Group = QuartersListView.Groups("FormsGroup")
            Q.SubItems.Add(subitems)
            Return Q
        End Get
    End Property

#Region "ToolBar Options"
    ''' <summary>
    ''' Asks for confirmation, inserts a row of the given type, refreshes the list and opens the new
    ''' form. The insert and the ID lookup use the EntityID field, not the entity argument; every
    ''' caller here passes that field.
    ''' </summary>
    Private Sub CreateForm(ByVal entity As Integer, ByVal TypeOf4806 As Integer)

        TblFormsTableAdapter.Connection = Connection
        TblFormsTableAdapter.Fill(DsClientData.tblForms, entity)
        Dim Message As String = ""
        ' The label only feeds the prompt. F4806C gives "Do you wish to create F480.6C Summary for
        ' Form 480.5?", and an unmatched type leaves the label empty.
        Select Case TypeOf4806
            Case DataLayer.FormType.F4806A
                Message = "F480.6A"
            Case DataLayer.FormType.F4806B
                Message = "F480.6B"
            Case DataLayer.FormType.F4806C
                Message = "F480.6C"
            Case DataLayer.FormType.F4806D
                Message = "F480.6D"
            Case DataLayer.FormType.F4807C
                Message = "F480.7C"
            Case DataLayer.FormType.F4807D
                Message = "F480.7D"
        End Select
        If MsgBox(String.Format("Do you wish to create {0} Summary for Form 480.5?", Message), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            Try


                TblFormsTableAdapter.InsertForm(EntityID, TypeOf4806)
                TblFormsTableAdapter.Fill(DsClientData.tblForms, entity)
                Dim frm As frm4805_rev0907

                Dim form As dsClientData.tblFormsRow
                form = DsClientData.tblForms.Rows(0)
                ' LoadData replaces any placeholder and hides the create item for the new type
                ' before the open forms are closed.
                LoadData()
                CloseAllOpenedForms(TaxReturn)
                ' The new row's ID is looked up by entity and type rather than taken from the
                ' insert.
                frm = New frm4805_rev0907(TaxReturn, TblFormsTableAdapter.GetFormId(EntityID, TypeOf4806))
                OpenaForm(TaxReturn, frm)
            Catch ex As Exception
                MyErrorHandler(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens or creates a form, previews a blank template, or, under IEL for a form item, transfers
    ''' data into the selected form.
    ''' </summary>
    Private Sub QuartersListView_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuartersListView.DoubleClick
        ' Under IEL only the forms transfer on a double-click; the blank return it keeps listed opens as elsewhere.
        If MyHostType <> ReturnType.IEL OrElse (QuartersListView.SelectedItems.Count > 0 AndAlso QuartersListView.SelectedItems(0).Group.Name <> "FormsGroup") Then
            Dim TemplatePath As String
            If MyHostType = ReturnType.ANNUAL Then
                ' Only the last "ANN" in the path changes, so an application path ending in "\ANN"
                ' yields "\INFO\Templates".
                TemplatePath = VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath.ToString, "INFO") & "\Templates"
            Else
                TemplatePath = MyApplicationPath.ToString & "\Templates"
            End If

            If QuartersListView.SelectedItems.Count > 0 Then
                Dim item As ListViewItem


                item = QuartersListView.SelectedItems.Item(0)
                If item.Group.Name = "FormsGroup" Then

                    ' The placeholder always creates a 480.6A; other types come from the create
                    ' menu.
                    If item.Name = "NONE" Then
                        'No Quarters Exists
                        CreateForm(EntityID, DataLayer.FormType.F4806A)

                    Else
                        CloseAllOpenedForms(TaxReturn)
                        ' The item name minus its "Q" is the form ID, so "Q42" opens form 42.
                        Dim frm As New frm4805_rev0907(TaxReturn, item.Name.Replace("Q", ""))
                        OpenaForm(TaxReturn, frm)
                    End If
                Else

                    'This is a blank form
                    Dim aForm As PDFClass.PrintDocumentInfo
                    ' A single empty row is merged into the template, so the preview shows the
                    ' form with no data.
                    aForm = New PDFClass.PrintDocumentInfo
                    aForm.data = New DataTable
                    aForm.data.Rows.Add(aForm.data.NewRow)
                    ' The blank item's position picks the template: index 0 is rev. 0907 and index
                    ' 1 is rev. 0808. Any other index leaves the template unset.
                    Select Case item.Index
                        Case 0
                            aForm.template = TemplatePath & "\F4805_rev0907.PDF"
                        Case 1
                            aForm.template = TemplatePath & "\F4805_rev0808.PDF"
                    End Select
                    Dim PDFManager As New PDFClass.PDFManager
                    PDFManager.AddDocument(aForm)
                    ' Errors are reported after each step, but Preview still runs after
                    ' AddDocument reports one.
                    If Not PDFManager.returnedException Is Nothing Then MyErrorHandler(PDFManager.returnedException)
                    PDFManager.Preview()
                    If Not PDFManager.returnedException Is Nothing Then MyErrorHandler(PDFManager.returnedException)
                End If
            End If
        Else
            ' This branch is reached under IEL with a form item or with nothing selected. A
            ' selected placeholder does nothing here.
            If QuartersListView.SelectedItems.Count > 0 Then

                Dim item As ListViewItem

                item = QuartersListView.SelectedItems.Item(0)
                If item.Group.Name = "FormsGroup" And item.Name <> "NONE" Then

                    CloseAllOpenedForms(TaxReturn)
                    Dim EntityID As Integer
                    EntityID = Me.EntityID
                    Dim StartDate As String
                    Dim EndDate As String
                    ' The & operator binds looser than -, so tax year Y gives the range
                    ' "1/1/(Y-1)" to "12/31/Y", spanning two calendar years.
                    StartDate = "1/1/" & MyCurrentTaxYear - 1
                    EndDate = "12/31/" & MyCurrentTaxYear
                    Dim TypeOf4806 As Integer
                    ' The form type is read back from the stored row through the adapter
                    ' connection set earlier by LoadData.
                    TypeOf4806 = TblFormsTableAdapter.GetFormTypeof480(item.Name.Replace("Q", ""))
                    ' The form opens only when the fill reports success; otherwise nothing further
                    ' happens here.
                    If FillReturnByTypeOf4806(Me.EntityID, StartDate, EndDate, TypeOf4806, Me.Connection) Then
                        Dim frm As New frm4805_rev0907(TaxReturn, TblFormsTableAdapter.GetFormId(EntityID, TypeOf4806))
                        OpenaForm(TaxReturn, frm)
                    End If


                End If
            Else
                MsgBox("Please select a form to transfer.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Deleting needs two confirmations. Selecting the placeholder or a blank template does nothing
    ''' and shows no message.
    ''' </summary>
    Private Sub DeleteQuarterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteQuarterButton.Click
        If QuartersListView.SelectedItems.Count > 0 Then
            Dim item As ListViewItem


            item = QuartersListView.SelectedItems.Item(0)
            If item.Group.Name = "FormsGroup" And item.Name <> "NONE" Then
                ' The format string has no placeholders, so the tax year reaches the text by
                ' concatenation alone.
                If MsgBox(String.Format("Are you sure you want to delete the Form for the year " & MyCurrentTaxYear & "?"), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then

                    If MsgBox("Once you delete this form all information will be lost. Do you want to continue?", MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                        Try
                            Me.TblFormsTableAdapter.Connection = Connection
                            TblFormsTableAdapter.DeleteForm(item.Name.Replace("Q", ""))
                            ' Reloading makes the deleted type's create item visible again, and
                            ' restores the placeholder if no rows remain.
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
    ''' <summary>
    ''' Runs the same transfer as the IEL double-click, but for any host type and only after a
    ''' prompt naming the item. The adapter uses the connection that LoadData already set.
    ''' </summary>
    Private Sub ImportQuarterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportQuarterButton.Click
        If QuartersListView.SelectedItems.Count > 0 Then
            Dim item As ListViewItem


            item = QuartersListView.SelectedItems.Item(0)
            If item.Group.Name = "FormsGroup" And item.Name <> "NONE" Then
                If MsgBox(String.Format("Are you sure you want to transfer the {0} and overwrite the current information?", item.Text), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                    CloseAllOpenedForms(TaxReturn)
                    Dim EntityID As Integer
                    EntityID = Me.EntityID
                    Dim StartDate As String
                    Dim EndDate As String
                    StartDate = "1/1/" & MyCurrentTaxYear - 1
                    EndDate = "12/31/" & MyCurrentTaxYear
                    Dim TypeOf4806 As Integer
                    TypeOf4806 = TblFormsTableAdapter.GetFormTypeof480(item.Name.Replace("Q", ""))
                    If FillReturnByTypeOf4806(EntityID, StartDate, EndDate, TypeOf4806, Connection) Then
                        Dim frm As New frm4805_rev0907(TaxReturn, TblFormsTableAdapter.GetFormId(EntityID, TypeOf4806))
                        OpenaForm(TaxReturn, frm)
                    End If


                End If

            End If

        Else
            MsgBox("Please select a form to transfer.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Each create item maps to one form type, and LoadData hides an item once its type is stored.
    ''' </summary>
    Private Sub AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AToolStripMenuItem.Click
        CreateForm(EntityID, DataLayer.FormType.F4806A)
    End Sub
    Private Sub BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BToolStripMenuItem.Click
        CreateForm(EntityID, DataLayer.FormType.F4806B)
    End Sub
    Private Sub CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CToolStripMenuItem.Click
        CreateForm(EntityID, DataLayer.FormType.F4806C)
    End Sub
    Private Sub DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DToolStripMenuItem.Click
        CreateForm(EntityID, DataLayer.FormType.F4806D)
    End Sub

    ''' <summary>
    ''' The second C and D items create the 480.7 summaries rather than the 480.6 ones.
    ''' </summary>
    Private Sub CToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CToolStripMenuItem1.Click
        CreateForm(EntityID, DataLayer.FormType.F4807C)
    End Sub

    Private Sub DToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DToolStripMenuItem1.Click
        CreateForm(EntityID, DataLayer.FormType.F4807D)
    End Sub

End Class
