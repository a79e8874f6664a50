' Lists the 480.6B.1 form for the current entity in QuartersListView and lets the user create,
' open, delete, validate, e-file or transfer it, and preview blank PDF templates. The constructor
' takes the OleDb connection and entity ID from the tax return according to MyHostType, then calls
' LoadData, which refills tblForms and rebuilds the FormsGroup items. Each action that changes the
' form's row calls LoadData again afterwards. Items in FormsGroup stand for forms, with an item
' named "NONE" as an empty placeholder, while items in other groups pick a PDF template by
' position. Before a form window is opened, CloseAllOpenedForms is always called on the same tax
' return.
Imports MSAccessManager
Imports System.ComponentModel
Imports System.Data.OleDb
Public Class NavigationControl

    ''' <summary>
    ''' Kept as Object so one field serves the annual, parent and IEL return types; it is passed on
    ''' to the form, the transfer helpers and ElectronicFiling.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDbConnection
    ''' <summary>
    ''' Entity whose form is created, opened and deleted; it is assigned only in the constructor.
    ''' </summary>
    Private EntityID As Integer
    Private ENGLanguage As Boolean = False

    ''' <summary>
    ''' Expects theTaxReturn to match MyHostType: DirectCast throws InvalidCastException if, for
    ''' example, an AnnualTaxReturn is passed while the host type is PARENT.
    ''' </summary>
    Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the designer.
        InitializeComponent()
        Me.TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            With DirectCast(theTaxReturn, AnnualTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
            ' Annual and parent hosts refresh the list when their selected entity changes; the
            ' handler receives the new entity ID.
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
            ' The transfer from transactions is offered only to a parent host.
            FromTransactionToolStripMenuItem.Visible = False
        ElseIf MyHostType = ReturnType.PARENT Then
            With DirectCast(theTaxReturn, InformativeTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
            FromTransactionToolStripMenuItem.Visible = True
        Else
            With DirectCast(theTaxReturn, IELTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
            Me.Visible = False
        End If
        LoadData()
        Me.Dock = DockStyle.Fill

    End Sub

    ''' <summary>
    ''' Rebuilds only the FormsGroup items, leaving the template items in the other groups in place.
    ''' The EntityID parameter shadows the field, so tblForms is filled for the entity passed in.
    ''' </summary>
    Private Sub LoadData(ByVal EntityID As Integer)

        Dim itm As ListViewItem
        For Each itm In QuartersListView.Items
            If itm.Group.Name = "FormsGroup" Then
                QuartersListView.Items.Remove(itm)
            End If
        Next

        ' A failed Fill is reported through MyErrorHandler and the method goes on with whatever
        ' rows tblForms still holds.
        Try
            Me.TblFormsTableAdapter.Connection = Me.Connection
            Me.TblFormsTableAdapter.Fill(Me.DsClientData.tblForms, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

        ' With no rows the placeholder is added, so the group never shows empty.
        If Me.DsClientData.tblForms.Rows.Count = 0 Then
            QuartersListView.Items.Add(NoQuarter)
        Else
            ' Each row becomes an item named Q plus its entity ID, e.g. entity 42 gives "Q42"; the
            ' text shows the current tax year, not a value from the row.
            For Each drv As DsClientData.tblFormsRow In Me.DsClientData.tblForms
                Dim newItem As New ListViewItem
                newItem.Name = String.Concat("Q", CStr(drv.EntityID))
                newItem.Text = String.Concat("Year ", MyCurrentTaxYear)
                newItem.Group = Me.QuartersListView.Groups("FormsGroup")
                QuartersListView.Items.Add(newItem)
            Next
        End If

        ' For an IEL host, a successful transfer from the returns opens the form right away, on
        ' each call to LoadData.
        If MyHostType = ReturnType.IEL AndAlso TransferFromReturns(Me.TaxReturn) Then
            ' As on every other opening, open forms are closed first (the host reads RelatedControl twice,
            ' which left two forms, one behind the other).
            CloseAllOpenedForms(Me.TaxReturn)
            Dim Form As New frm4806B1_rev0907(Me.TaxReturn, Me.EntityID)
            ' The columns the form computes from the transferred ones are stored with them, so only the
            ' user's own edits make it ask to save.
            Form.TblF4806B1TableAdapter.Update(Form.DsClientData.tblF4806B1)
            OpenaForm(Me.TaxReturn, Form)
        End If

    End Sub

    ''' <summary>
    ''' Refreshes for the entity stored at construction; used after each change made through this
    ''' control.
    ''' </summary>
    Private Sub LoadData()
        LoadData(EntityID)
    End Sub

    ''' <summary>
    ''' Builds a new placeholder item on each read. The name "NONE" is what the double-click and
    ''' delete handlers test for, and the sub-item keeps its own italic font because
    ''' UseItemStyleForSubItems is False.
    ''' </summary>
    Private ReadOnly Property NoQuarter() As ListViewItem
        Get
            Dim MyItem As New ListViewItem
            MyItem.Name = "NONE"
            MyItem.Text = "No Forms Created"
            MyItem.UseItemStyleForSubItems = False
            MyItem.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
            Dim MyItemSub1 As New ListViewItem.ListViewSubItem
            MyItemSub1.Text = "Double Click or Press Add to Create Form"
            MyItemSub1.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Italic)
            MyItem.Group = Me.QuartersListView.Groups("FormsGroup")
            MyItem.SubItems.Add(MyItemSub1)
            Return MyItem
        End Get
    End Property

    ''' <summary>
    ''' Allows one form per entity: tblForms is refilled and a row is inserted only when none
    ''' exists. The first Fill sits outside the Try, so its errors reach the caller.
    ''' </summary>
    Private Sub CreateForm(ByVal entity As Integer)
        Me.TblFormsTableAdapter.Connection = Me.Connection
        Me.TblFormsTableAdapter.Fill(Me.DsClientData.tblForms, entity)
        If Me.DsClientData.tblForms.Rows.Count <= 0 Then
            Try
                Me.TblFormsTableAdapter.InsertForm(entity)
                Me.TblFormsTableAdapter.Fill(Me.DsClientData.tblForms, entity)
                ' The seven line-10 columns of this entity's tblF4806B1 row are set to 0 before the new
                ' form is opened.
                Dim Line10Command As New OleDbCommand("UPDATE tblF4806B1 SET tblF4806B1.F4806B1_C1_L10 = 0, tblF4806B1.F4806B1_C2_L10 = 0, tblF4806B1.F4806B1_C3_L10 = 0, tblF4806B1.F4806B1_C4_L10 = 0, tblF4806B1.F4806B1_C5_L10 = 0, tblF4806B1.F4806B1_C6_L10 = 0, tblF4806B1.F4806B1_C7_L10 = 0 WHERE (((tblF4806B1.EntityID)=?));", Connection)
                Line10Command.Parameters.AddWithValue("EntityID", entity)
                ' The command runs directly on the shared connection, which is opened here if it
                ' is not already open.
                If Connection.State <> ConnectionState.Open Then Connection.Open()
                Line10Command.ExecuteNonQuery()
                Dim row As DsClientData.tblFormsRow = CType(Me.DsClientData.tblForms.Rows(0), DsClientData.tblFormsRow)
                ' The list is rebuilt before the new form window is opened, so the placeholder is
                ' replaced by the new item.
                LoadData()
                CloseAllOpenedForms(Me.TaxReturn)
                Dim form As New frm4806B1_rev0907(Me.TaxReturn, entity)
                OpenaForm(Me.TaxReturn, form)
            Catch ex As Exception
                MyErrorHandler(ex)
            End Try
        Else
            MsgBox("You can only create one form by tax year.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' Creates, opens or previews, depending on the selected item's group and name; with nothing
    ''' selected it does nothing.
    ''' </summary>
    Private Sub QuartersListView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuartersListView.DoubleClick
        Dim MyInfo As VALRENO.Utilities.PDFClass.PrintDocumentInfo
        Dim document As VALRENO.Utilities.PDFClass.PDFManager
        Dim folder As String
        ' Annual hosts read templates from the INFO path; all other hosts use the application path
        ' directly.
        If MyHostType = ReturnType.ANNUAL Then
            ' Only the last "ANN" in the path changes, e.g. "C:\ANN\Tax" becomes "C:\INFO\Tax".
            folder = VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath.ToString, "INFO") + "\Templates"
        Else
            folder = MyApplicationPath.ToString + "\Templates"
        End If

        If QuartersListView.SelectedItems.Count > 0 Then
            Dim itm As ListViewItem
            itm = QuartersListView.SelectedItems(0)
            If itm.Group.Name = "FormsGroup" Then
                ' The placeholder creates the form; any real item opens the form for the stored
                ' entity.
                If itm.Name = "NONE" Then
                    CreateForm(Me.EntityID)
                Else
                    CloseAllOpenedForms(Me.TaxReturn)
                    Dim form As New frm4806B1_rev0907(Me.TaxReturn, Me.EntityID)
                    OpenaForm(Me.TaxReturn, form)
                End If
            Else

                MyInfo = New VALRENO.Utilities.PDFClass.PrintDocumentInfo
                ' The data table has one row and no columns, so no field values are supplied to
                ' the template.
                MyInfo.data = New DataTable
                MyInfo.data.Rows.Add(MyInfo.data.NewRow)
                ' Index is the item's position in the whole Items collection, not within its
                ' group; indexes 0 to 2 pick a template and any other leaves template unset.
                Select Case itm.Index
                    Case 0
                        MyInfo.template = folder + "\F4806B1Instructions_rev0907.pdf"
                    Case 1
                        MyInfo.template = folder + "\F4806B1_rev0907.pdf"
                    Case 2
                        MyInfo.template = folder + "\F4806B1_rev1009.pdf"
                End Select
                document = New VALRENO.Utilities.PDFClass.PDFManager
                document.AddDocument(MyInfo)
                ' A failure in AddDocument is reported but Preview is still called; each step's
                ' exception is checked separately.
                If Not document.returnedException Is Nothing Then MyErrorHandler(document.returnedException)
                document.Preview()
                If Not document.returnedException Is Nothing Then MyErrorHandler(document.returnedException)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same creation path as the Add button.
    ''' </summary>
    Private Sub FirstQuarterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CreateForm(Me.EntityID)
    End Sub

    ''' <summary>
    ''' Deletes only a real form item after two confirmations; selecting the placeholder or a
    ''' template item does nothing, and the message below appears only when nothing is selected.
    ''' </summary>
    Private Sub DeleteQuarterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteQuarterButton.Click

        Dim TheSelectedItem As ListViewItem

        If QuartersListView.SelectedItems.Count > 0 Then
            TheSelectedItem = QuartersListView.SelectedItems(0)
            If TheSelectedItem.Group.Name = "FormsGroup" And TheSelectedItem.Name <> "NONE" Then
                If MsgBox(String.Format("Are you sure you want to delete the Form for the year " + MyCurrentTaxYear + "?"), MsgBoxStyle.Question + vbYesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                    If MsgBox("Once you delete this form all information will be lost. Do you want to continue?", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                        Try
                            Me.TblFormsTableAdapter.Connection = Me.Connection
                            ' Deletes by the stored entity ID, not by the selected item's name,
                            ' then refreshes the list and closes any open form windows.
                            Me.TblFormsTableAdapter.DeleteForm(Me.EntityID)
                            LoadData()
                            CloseAllOpenedForms(Me.TaxReturn)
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
        CreateForm(Me.EntityID)
    End Sub

    ''' <summary>
    ''' A message appears only when ValidF4806B1 returns True; nothing is shown here otherwise.
    ''' </summary>
    Private Sub ValidateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidateToolStripMenuItem.Click
        Dim efile As New ElectronicFiling(Me.TaxReturn)
        If efile.ValidF4806B1 Then
            MsgBox("There were no error founds on your 480.6B.1", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' Only a False result from CreateDisk is reported here.
    ''' </summary>
    Private Sub EtransToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtransToolStripMenuItem.Click
        Dim efile As New ElectronicFiling(Me.TaxReturn)
        If Not efile.CreateDisk Then
            MsgBox("Error creating Electronic Filing", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' Previews the blank rev2311 template from the same folder rule as the double-click handler,
    ''' whatever is selected.
    ''' </summary>
    Private Sub PrintBlankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBlankToolStripMenuItem.Click

        Dim MyInfo As VALRENO.Utilities.PDFClass.PrintDocumentInfo
        Dim document As VALRENO.Utilities.PDFClass.PDFManager
        Dim folder As String

        If MyHostType = ReturnType.ANNUAL Then
            folder = VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath.ToString, "INFO") + "\Templates"
        Else
            folder = MyApplicationPath.ToString + "\Templates"
        End If

        MyInfo = New VALRENO.Utilities.PDFClass.PrintDocumentInfo
        MyInfo.data = New DataTable
        MyInfo.data.Rows.Add(MyInfo.data.NewRow)
        MyInfo.template = folder + "\F4806B1_rev2311.pdf"
        document = New VALRENO.Utilities.PDFClass.PDFManager
        document.AddDocument(MyInfo)
        If Not document.returnedException Is Nothing Then MyErrorHandler(document.returnedException)
        document.Preview()
        If Not document.returnedException Is Nothing Then MyErrorHandler(document.returnedException)
    End Sub

    ''' <summary>
    ''' Open forms are closed before the transfer replaces the data, and the list and form are
    ''' refreshed only when the transfer reports success; on a No answer or a failed transfer
    ''' nothing else happens here.
    ''' </summary>
    Private Sub FromTransactionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromTransactionToolStripMenuItem.Click
        If MsgBox("Are you sure you want to transfer from Transactions and replace any existing information?", MsgBoxStyle.Question + vbYesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            CloseAllOpenedForms(Me.TaxReturn)
            If TransferFromTransactions(Me.TaxReturn) Then
                MsgBox("Transfer Succesfull!", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                LoadData()
                Dim Form As New frm4806B1_rev0907(Me.TaxReturn, Me.EntityID)
                OpenaForm(Me.TaxReturn, Form)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as the transfer from transactions, using TransferFromReturns instead.
    ''' </summary>
    Private Sub FromF4806BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromF4806BToolStripMenuItem.Click
        If MsgBox("Are you sure you want to transfer from 480.B and replace any existing information?", MsgBoxStyle.Question + vbYesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            CloseAllOpenedForms(Me.TaxReturn)
            If TransferFromReturns(Me.TaxReturn) Then
                MsgBox("Transfer Succesfull!", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                LoadData()
                Dim Form As New frm4806B1_rev0907(Me.TaxReturn, Me.EntityID)
                OpenaForm(Me.TaxReturn, Form)
            End If
        End If
    End Sub
End Class
