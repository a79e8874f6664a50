' Sets up a user control that lists a tax return's F4806X records and lets the user act on them.
' The constructor takes the connection and entity from whichever return type hosts it, seeds the
' form-type lookup, and reshapes the toolbar for an IEL host. LoadData then fills one grid table
' from two queries, originals first and then corrections, and filters it by the code selected in
' cmbFormType. The constructor must give cmbFormType a binding context and set its value before
' LoadData runs, because the filter is built from that selected value.
Imports VALRENO.Data
Imports ETXLib11
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    Dim selectAllRecords As Boolean = False
    Dim Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Starts True and is reset from the UI culture in the constructor; only the IEL branch there
    ''' reads it, to switch labels to Spanish.
    ''' </summary>
    Dim ENGLanguage As Boolean = True


    ''' <summary>
    ''' theTaxReturn arrives as Object and is cast to the type that matches the host, so passing a
    ''' return of another type fails with an InvalidCastException at the matching Dim.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn

        ' Each branch reads the same two members from a different return type. Only annual and
        ' parent hosts subscribe to entity-selection changes, so an IEL control keeps the entity
        ' it was given here.
        If MyHostType = ReturnType.ANNUAL Then
            Dim AnnualReturn As AnnualTaxReturn = theTaxReturn
            Me.Connection = AnnualReturn.FileConnection
            Me.EntityID = AnnualReturn.EntityID
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf SelectedEntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim ParentReturn As InformativeTaxReturn = theTaxReturn
            Me.Connection = ParentReturn.FileConnection
            Me.EntityID = ParentReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf SelectedEntityChanged
        Else
            Dim ielReturn As IELTaxReturn = theTaxReturn
            Me.Connection = ielReturn.FileConnection
            Me.EntityID = ielReturn.EntityID
        End If
        ' In demo mode the control-numbers menu item is disabled; otherwise it is enabled.
        If MyIsDemo Then
            SetControlNumbersToolStripMenuItem.Enabled = False
        Else
            SetControlNumbersToolStripMenuItem.Enabled = True
        End If

        ' This is true when the UI culture's language is English, so a regional name such as
        ' "en-US" gives True as "en" does; other languages give Spanish labels.
        Me.ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        Dock = DockStyle.Fill


        ' The lookup is seeded only when empty, so its rows are not added twice. Each original
        ' code has a correction twin with a trailing "c", and LoadData depends on the first
        ' character being the base type.
        If Me.DsClientData.FormTypes.Rows.Count = 0 Then
            Dim dRow As dsClientData.FormTypesRow
            dRow = DsClientData.FormTypes.NewRow
            dRow.FormType = "2"
            dRow.Description = "480.6A"
            DsClientData.FormTypes.AddFormTypesRow(dRow)

            dRow = DsClientData.FormTypes.NewRow
            dRow.FormType = "3"
            dRow.Description = "480.6B"
            DsClientData.FormTypes.AddFormTypesRow(dRow)

            dRow = DsClientData.FormTypes.NewRow
            dRow.FormType = "5"
            dRow.Description = "480.6C"
            DsClientData.FormTypes.AddFormTypesRow(dRow)

            dRow = DsClientData.FormTypes.NewRow
            dRow.FormType = "X"
            dRow.Description = "480.6D"
            DsClientData.FormTypes.AddFormTypesRow(dRow)

            'correction
            dRow = DsClientData.FormTypes.NewRow
            dRow.FormType = "2c"
            dRow.Description = "480.6Ac"
            DsClientData.FormTypes.AddFormTypesRow(dRow)

            dRow = DsClientData.FormTypes.NewRow
            dRow.FormType = "3c"
            dRow.Description = "480.6Bc"
            DsClientData.FormTypes.AddFormTypesRow(dRow)

            dRow = DsClientData.FormTypes.NewRow
            dRow.FormType = "5c"
            dRow.Description = "480.6Cc"
            DsClientData.FormTypes.AddFormTypesRow(dRow)

            dRow = DsClientData.FormTypes.NewRow
            dRow.FormType = "Xc"
            dRow.Description = "480.6Dc"
            DsClientData.FormTypes.AddFormTypesRow(dRow)

        End If
        ' The list binds to FormTypes when its BindingContext changes; this control is on no form
        ' yet, so it is given its own here for SelectedValue below and in LoadData.
        cmbFormType.BindingContext = Me.BindingContext

        ' An IEL host gets a reduced tool set: the payee, batch and bulk-delete items are hidden,
        ' and the split buttons lose their drop-downs. The search panel shrinks by 20 pixels to
        ' take up the hidden payee field.
        If MyHostType = ReturnType.IEL Then
            Me.FromExistingPayeeToolStripMenuItem.Visible = False
            PayeeCode.Visible = False
            Me.BasicSearchPanel.Height -= 20
            BlankReturnToolStripMenuItem.Visible = False
            FromExistingPayeeToolStripMenuItem.Visible = False
            TransferAllToolStripMenuItem.Visible = False
            AddSplitButton1.DropDownButtonWidth = 0
            DeleteBlankToolStripMenuItem.Visible = False
            DeleteSelectedToolStripMenuItem.Visible = False
            DeleteToolStripSplitButton2.DropDownButtonWidth = 0
            BatchToolStripMenuItem.Visible = False
            ' The combo is hidden, but its SelectedValue is still set below from the return's form
            ' type, and LoadData filters on it.
            Me.cmbFormType.Visible = False
            Me.PictureBox2.Visible = False
            Me.NavigateBarCaption1.Visible = False
            Me.BasicSearchPanel.BackgroundImage = Nothing
            Me.CustomPanel1.BackgroundImage = Nothing


            ToolStripSplitButton1.Visible = False
            ToolsCorr.Visible = False
            PrintToolStrip.Visible = True
            BatchToolStripMenuItem.Visible = False
            btnDeleteCorr.Visible = False
            ' Only these labels get Spanish text, and only for an IEL host.
            If ENGLanguage = False Then
                EmployeeSearchTextBox.PromptedText = "Buscar"
                AddSplitButton1.Text = "Añadir"
                AddCorrToolStripButton1.Text = "Añadir"
                ImportSplitButton2.Text = "Importar"
                TexttxtToolStripMenuItem.Text = "Texto (.txt)"
                btnSelectAll.Text = "Seleccionar todos"
                btnPrint.Text = "Imprimir"
                DeleteToolStripSplitButton2.Text = "Borrar"
            End If
            With CType(TaxReturn, IELTaxReturn)
                ' Maps the return's form type to a lookup code. For a correction type, the normal
                ' Add and Import buttons are also swapped for the correction Add button.
                Select Case .SelectedFormType
                    Case IELTaxReturn.SelectedFormTypeEnum.F4806A
                        cmbFormType.SelectedValue = "2"
                    Case IELTaxReturn.SelectedFormTypeEnum.F4806B
                        cmbFormType.SelectedValue = "3"
                    Case IELTaxReturn.SelectedFormTypeEnum.F4806C
                        cmbFormType.SelectedValue = "5"
                    Case IELTaxReturn.SelectedFormTypeEnum.F4806D
                        cmbFormType.SelectedValue = "X"
                    Case IELTaxReturn.SelectedFormTypeEnum.F4806Ac
                        cmbFormType.SelectedValue = "2c"
                        ' correction
                        btnDeleteCorr.Visible = False
                        ImportLayoutToolStripMenuItem.Visible = False
                        ImportSplitButton2.Visible = False
                        AddSplitButton1.Visible = False
                        AddCorrToolStripButton1.Visible = True
                    Case IELTaxReturn.SelectedFormTypeEnum.F4806Bc
                        cmbFormType.SelectedValue = "3c"
                        btnDeleteCorr.Visible = False
                        ImportLayoutToolStripMenuItem.Visible = False
                        ImportSplitButton2.Visible = False
                        AddSplitButton1.Visible = False
                        AddCorrToolStripButton1.Visible = True
                    Case IELTaxReturn.SelectedFormTypeEnum.F4806Cc
                        cmbFormType.SelectedValue = "5c"
                        btnDeleteCorr.Visible = False
                        ImportLayoutToolStripMenuItem.Visible = False
                        ImportSplitButton2.Visible = False
                        AddSplitButton1.Visible = False
                        AddCorrToolStripButton1.Visible = True
                    Case IELTaxReturn.SelectedFormTypeEnum.F4806Dc
                        cmbFormType.SelectedValue = "Xc"
                        btnDeleteCorr.Visible = False
                        ImportLayoutToolStripMenuItem.Visible = False
                        ImportSplitButton2.Visible = False
                        AddSplitButton1.Visible = False
                        AddCorrToolStripButton1.Visible = True
                End Select

            End With

            ' This item is hidden for IEL hosts only; other hosts keep its designer setting.
            PrintHaciendasCopyToolStripMenuItem2.Visible = False
        End If
        ' Runs last, so the filter sees the form type chosen above.
        LoadData()
    End Sub

    ''' <summary>
    ''' Rebuilds tblF4806XGridView for one entity and applies the form-type filter.
    ''' </summary>
    Private Sub LoadData(ByVal EntityID As Integer)

        ' Constraints are turned off before the fills, so rows from the two queries are not
        ' checked against the dataset's constraints while they load.
        DsClientData.EnforceConstraints = False
        Try
            TblF4806XGridViewTableAdapter.Connection = Me.Connection
            ' The first fill clears the old rows. Then ClearBeforeFill is set to False, so
            ' FillCorr appends the correction rows to the same table instead of replacing the
            ' originals.
            TblF4806XGridViewTableAdapter.ClearBeforeFill = True
            TblF4806XGridViewTableAdapter.Fill(DsClientData.tblF4806XGridView, EntityID)
            TblF4806XGridViewTableAdapter.ClearBeforeFill = False
            TblF4806XGridViewTableAdapter.FillCorr(DsClientData.tblF4806XGridView, EntityID)
        Catch ex As Exception
            ' A failed fill is passed to ErrorHandler, and the filter below is still applied to
            ' whatever rows were loaded.
            ErrorHandler(ex)
        End Try

        ' A base code selects original rows, where OrigAmend is 1. For example, "5" gives a filter
        ' of F4806XType='5' And OrigAmend=1.
        If cmbFormType.SelectedValue = "2" Or cmbFormType.SelectedValue = "3" Or cmbFormType.SelectedValue = "5" Or cmbFormType.SelectedValue = "X" Then
            Me.TblF4806XGridViewBindingSource.Filter = Me.DsClientData.tblF4806XGridView.F4806XTypeColumn.ColumnName & "='" & cmbFormType.SelectedValue & "' And " & _
                                   Me.DsClientData.tblF4806XGridView.OrigAmendColumn.ColumnName & "=1"

        Else
            ' A correction code drops its suffix and selects OrigAmend 2. For example, "Xc"
            ' becomes F4806XType='X' And OrigAmend=2.
            Me.TblF4806XGridViewBindingSource.Filter = Me.DsClientData.tblF4806XGridView.F4806XTypeColumn.ColumnName & "='" & cmbFormType.SelectedValue.ToString.Substring(0, 1) & "' And " & _
                                   Me.DsClientData.tblF4806XGridView.OrigAmendColumn.ColumnName & "=2"
        End If
        ' Adding from an existing payee is offered only under a parent host. This is set again on
        ' every load, which overrides the IEL constructor's own hiding of the item.
        If MyHostType = ReturnType.ANNUAL Then
            FromExistingPayeeToolStripMenuItem.Visible = False
        ElseIf MyHostType = ReturnType.PARENT Then
            FromExistingPayeeToolStripMenuItem.Visible = True
        Else
            FromExistingPayeeToolStripMenuItem.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Reloads using the control's current EntityID.
    ''' </summary>
    Public Sub LoadData()

        LoadData(EntityID)

    End Sub

End Class
