' Provides an editor control for one retirement-plan or annuity distribution record, its payee and
' the payee's bank account, kept in a typed dataset and written through table adapters that share
' the tax return's file connection. One constructor builds an unsaved blank record, and the other
' loads a stored record by ID through LoadData, which is also run again when the host's selected
' entity changes. Saving runs ValidateData, writes the payee first and then the form row.
' RowChanged handlers copy each new identity back into theF4807CID and thePayeeID so later saves,
' deletes and prints use real keys. CloseForm decides whether the control may be left, prompting
' to save pending edits, and OnSaveData and OnDeleted tell the host what happened.
Imports VALRENO.Utilities

Public Class frmF4807C
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Cast to AnnualTaxReturn, InformativeTaxReturn or IELTaxReturn depending on MyHostType; kept
    ''' so the delete, cancel and bank-account code can pass it back to shared helpers.
    ''' </summary>
    Private TaxReturn As Object 'holds the current Tax return instance
    ''' <summary>
    ''' Every table adapter is pointed at this connection before use; the identity query in the
    ''' RowChanged handlers must run on it to see the insert just made.
    ''' </summary>
    Private Connection As OleDb.OleDbConnection 'hold the current file connection
    Private EntityID As Integer 'holds the current Entity or current Owner ID
    Private ENGLanguage As Boolean = True 'hols the current Language used in the form
    ''' <summary>
    ''' True only between the blank-form constructor and the first successful save or LoadData; it
    ''' chooses which duplicate checks ValidateData runs and how a missing bank account is treated.
    ''' </summary>
    Private NewForm As Boolean
    ''' <summary>
    ''' Set by ValidateData for new forms without a chosen account; btnSave_Click reads it to show
    ''' the account error instead of the success message.
    ''' </summary>
    Private BankAccountPending As Boolean = True
    Private Utilities As New VALRENO.Utilities.Functions 'holds the utilities class
    ''' <summary>
    ''' Zero while the record is unsaved; replaced by the database identity on the first commit, and
    ''' used as the key for reload, delete, print and duplicate checks.
    ''' </summary>
    Public theF4807CID As Integer
    ''' <summary>
    ''' Taken from the loaded form row, from the identity of a newly inserted payee, or from an
    ''' imported payee; SaveData copies it into the form row's PayeeID.
    ''' </summary>
    Public thePayeeID As Integer
    Public Event OnSaveData()
    Public Event OnDeleted()
    ''' <summary>
    ''' Set only after a successful delete so CloseForm returns True without inspecting rows or
    ''' prompting.
    ''' </summary>
    Private FormDeleted As Boolean = False
    ''' <summary>
    ''' Copied from the loaded row in LoadData; while True the controls are locked and
    ''' btnDelete_Click does nothing.
    ''' </summary>
    Private Efiled As Boolean = False 'Holds if the form has been efiled.

    ''' <summary>
    ''' Builds the editor for a new, unsaved record: both dataset tables get a placeholder row and
    ''' the identity handlers are attached so the first save fills in the real keys.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the designer.
        InitializeComponent()
        Me.TaxReturn = theTaxReturn
        NewForm = True
        'Add any initialization after the InitializeComponent() call.
        If MyHostType = ReturnType.ANNUAL Then
            Dim objTaxReturn As AnnualTaxReturn = CType(theTaxReturn, AnnualTaxReturn)
            Connection = objTaxReturn.FileConnection
            EntityID = objTaxReturn.EntityID
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim objInformativeReturn As InformativeTaxReturn = CType(theTaxReturn, InformativeTaxReturn)
            Connection = objInformativeReturn.FileConnection
            EntityID = objInformativeReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim objTaxReturn As IELTaxReturn = CType(theTaxReturn, IELTaxReturn)
            Connection = objTaxReturn.FileConnection
            EntityID = objTaxReturn.EntityID
            AddHandler MyHost3.OnEntitySelectedChanged, AddressOf LoadData
            ' Only the IEL host reads the UI culture. English is used when the culture's language
            ' is "en" ("en-US" too); the other hosts always use English.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If
        ' The IEL host hides printing, the duplicate check box and one panel, and swaps in Spanish
        ' labels when ENGLanguage is False; the other hosts get only the header colours.
        If MyHostType = ReturnType.IEL Then
            btnPrint.Visible = False
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor

            CustomPanel3.Visible = False

            CollapsablePanel_PayeeInfo.HeadingFont = My.Settings.DefaultHeaderFont

            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont


            F4807CDupCheckBox.Visible = False
            Label34.Visible = False

            If ENGLanguage = False Then
                optFormDistGroupBoxExt.Text = "Forma de Distribución"
                rblTotal.Text = "Total"
                rblPartial.Text = "Parcial"
                rblAnnuity.Text = "Anualidad"

                optPlanGroupBoxExt.Text = "Tipo de Plan o Anualidad"
                rblGovernment.Text = "Gubernamental"
                rblPrivate.Text = "Privado"
                rblNonQuad.Text = "No Calificado"

                GroupBoxDistribCode.Text = "16. Código de Distribución"
                optA.Text = "A. Retiro"
                optB.Text = "B. Separación de Servicio"
                optC.Text = "C. Muerte"
                optD.Text = "D. Incapacidad"
                optE.Text = "E. Terminación del Plan"
                optF.Text = "F. Extrema Emergencia Económica"
                optG.Text = "G. 59½ años o más"
                optH.Text = "H. Venta Sustancial de Activos"
                optI.Text = "I. Venta de Subsidiaria"
                optJ.Text = "J. Aportación Excesivas"
                optK.Text = "K. Ley Núm. 80"
                optL.Text = "L. Otro"

                CollapsablePanel_PayeeInfo.HeaderText = "Información de Quien Recibe el Pago"
                CollapsablePanel1.HeaderText = "Información de Planes de Retiro y Anualidades"

            End If


        Else
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor

            CollapsablePanel_PayeeInfo.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel_PayeeInfo.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel_PayeeInfo.HeadingForeColor = My.Settings.DefaultHeaderForeColor

            CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        End If
        ' All three adapters must share the return's connection before any fill, update or
        ' identity query runs.
        Me.TblF4807CTableAdapter.Connection = Me.Connection
        Me.TblPayeesTableAdapter.Connection = Me.Connection
        Me.TblPayeesAcctsTableAdapter.Connection = Me.Connection

        ' The blank payee starts with zero for each of its coded fields so its bound controls have
        ' values before the user edits them.
        Dim NewPayeesRow As dsClientData.tblPayeesRow = Me.DsClientData.tblPayees.NewtblPayeesRow
        NewPayeesRow.EntityID = Me.EntityID
        NewPayeesRow.Citizenship = 0
        NewPayeesRow.Residency = 0
        NewPayeesRow.TypeOfEntity = 0
        NewPayeesRow.TypeOfWithholding = 0
        NewPayeesRow.TypeOfBusiness = 0


        ' Added, not loaded, so its RowState is Added and the first adapter Update inserts it.
        Me.DsClientData.tblPayees.AddtblPayeesRow(NewPayeesRow)

        Dim newF4807CRow As dsClientData.tblF4807CRow = Me.DsClientData.tblF4807C.NewtblF4807CRow
        newF4807CRow.EntityID = Me.EntityID
        ' Zero is the marker that tblF4807CRowChange looks for after the insert commits to know it
        ' must fetch the new identity.
        newF4807CRow.F4807CID = 0
        Me.DsClientData.tblF4807C.AddtblF4807CRow(newF4807CRow)

        ' Fills the account list for payee ID 0, since no payee exists yet; the bank-account
        ' button refuses to open until the payee has been saved.
        Me.TblPayeesAcctsTableAdapter.Fill(Me.DsClientData.tblPayeesAccts, 0)

        ' Attached only in this constructor, because only a new record starts with zero keys that
        ' must be replaced after insert.
        AddHandler Me.DsClientData.tblPayees.RowChanged, AddressOf Me.tblPayeesRowChange
        AddHandler Me.DsClientData.tblF4807C.RowChanged, AddressOf Me.tblF4807CRowChange
        ' Delete stays hidden until SaveData succeeds and makes it visible.
        Me.btnDelete.Visible = False
    End Sub

    ''' <summary>
    ''' Opens an existing record by its ID, loading it through LoadData before the appearance is
    ''' set, so NewForm ends False.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal F4807CID As Integer)

        ' This call is required by the designer.
        InitializeComponent()


        'Add any initialization after the InitializeComponent() call.
        Me.theF4807CID = F4807CID
        Me.TaxReturn = theTaxReturn
        ' Same host-type dispatch as the blank-form constructor; the entity-changed handler
        ' reloads this same record ID through LoadData.
        If MyHostType = ReturnType.ANNUAL Then
            Dim objTaxReturn As AnnualTaxReturn = CType(theTaxReturn, AnnualTaxReturn)

            Me.Connection = objTaxReturn.FileConnection
            EntityID = objTaxReturn.EntityID
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim objInformativeReturn As InformativeTaxReturn = CType(theTaxReturn, InformativeTaxReturn)
            Me.Connection = objInformativeReturn.FileConnection
            EntityID = objInformativeReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim objTaxReturn As IELTaxReturn = CType(theTaxReturn, IELTaxReturn)
            Me.Connection = objTaxReturn.FileConnection
            EntityID = objTaxReturn.EntityID
            AddHandler MyHost3.OnEntitySelectedChanged, AddressOf LoadData
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If
        ' Loads the form, its payee and the payee's accounts; this also makes btnPrint visible,
        ' and this constructor's IEL branch does not hide it again.
        LoadData()
        If MyHostType = ReturnType.IEL Then
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            CustomPanel3.Visible = False

            CollapsablePanel_PayeeInfo.HeadingFont = My.Settings.DefaultHeaderFont

            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont

            F4807CDupCheckBox.Visible = False
            Label34.Visible = False

            If ENGLanguage = False Then
                optFormDistGroupBoxExt.Text = "Forma de Distribución"
                rblTotal.Text = "Total"
                rblPartial.Text = "Parcial"
                rblAnnuity.Text = "Anualidad"

                optPlanGroupBoxExt.Text = "Tipo de Plan o Anualidad"
                rblGovernment.Text = "Gubernamental"
                rblPrivate.Text = "Privado"
                rblNonQuad.Text = "No Calificado"

                GroupBoxDistribCode.Text = "16. Código de Distribución"
                optA.Text = "A. Retiro"
                optB.Text = "B. Separación de Servicio"
                optC.Text = "C. Muerte"
                optD.Text = "D. Incapacidad"
                optE.Text = "E. Terminación del Plan"
                optF.Text = "F. Extrema Emergencia Económica"
                optG.Text = "G. 59½ años o más"
                optH.Text = "H. Venta Sustancial de Activos"
                optI.Text = "I. Venta de Subsidiaria"
                optJ.Text = "J. Aportación Excesivas"
                optK.Text = "K. Ley Núm. 80"
                optL.Text = "L. Otro"

                CollapsablePanel_PayeeInfo.HeaderText = "Información de Quien Recibe el Pago"
                CollapsablePanel1.HeaderText = "Información de Planes de Retiro y Anualidades"
            End If

        Else
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor

            CollapsablePanel_PayeeInfo.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel_PayeeInfo.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel_PayeeInfo.HeadingForeColor = My.Settings.DefaultHeaderForeColor

            CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        End If

    End Sub

    ''' <summary>
    ''' Keeps focus inside the editor when CloseForm returns False, that is when the user picks
    ''' Cancel at the save prompt or chooses Yes and the save fails.
    ''' </summary>
    Private Sub frmF4807C_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If CloseForm() = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' E-filed records cannot be deleted; otherwise the user must confirm with OK before the
        ' stored row is removed.
        If Not Efiled AndAlso MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borrada, la información no podrá ser recuperada. ¿Quiere continuar?"), MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
            Try
                Me.TblF4807CTableAdapter.Connection = Me.Connection
                ' Deletes by theF4807CID, so an unsaved record (ID 0) matches no stored form.
                Me.TblF4807CTableAdapter.DeleteForm(Me.theF4807CID)
                ' Set before CloseForm runs at the end so it returns at once instead of checking
                ' the removed row for changes.
                FormDeleted = True
                CloseAllOpenedForms(TaxReturn)
                RaiseEvent OnDeleted()
            Catch ex As Exception
                MyErrorHandler(ex)
            End Try
            ' Runs whether or not the delete succeeded; after a failure FormDeleted is still
            ' False, so the usual save prompt can appear.
            CloseForm()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' SaveData has already written the data when it returns True; the account check below only
        ' decides which message the user sees.
        If Me.SaveData Then
            ' For a new form saved without an account, the success message and OnSaveData are
            ' skipped and the error icon is placed on the bank-account button instead, prompting
            ' the user to add one now that the payee exists.
            If BankAccountPending = False Then
                MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
                RaiseEvent OnSaveData()
            Else
                CEGerror.SetError(Me.btnBanckAcc, GetTextLanguage("You must provide a account number.", "Debe proveer un número de cuenta bancaria."))
            End If
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Printing always saves first, so the report query below reads the same values shown on
        ' screen, including a newly assigned ID.
        If Me.SaveData Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            RaiseEvent OnSaveData()
            Dim myPrint As New Printpdf
            Dim thisDs As New dsClientData
            Dim theRptF4807CTableAdapter As New dsClientDataTableAdapters.tblRptF4807CTableAdapter
            Dim thisBasicInfo As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            thisBasicInfo.Connection = Me.Connection
            theRptF4807CTableAdapter.Connection = Me.Connection
            ' The report rows go into a separate new dataset, filled by the current form ID,
            ' leaving the editing dataset untouched.
            theRptF4807CTableAdapter.FillByID(thisDs.tblRptF4807C, Me.theF4807CID)
            myPrint.Print(thisDs, False)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If CloseForm() = False Then Exit Sub '--> Check if the form is ok to close
        ' Already asked: leaving the cleared editor must not ask again.
        CausesValidation = False
        ' Empties the host container, which removes this editor from view.
        MyTaxReturnContainer(TaxReturn).Controls.Clear()
    End Sub


    ''' <summary>
    ''' Each key code is passed to Utilities.KeyEvent and whatever keystroke string it returns is
    ''' sent back to the focused control.
    ''' </summary>
    Private Sub When_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        System.Windows.Forms.SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub

    ''' <summary>
    ''' After an adapter Update inserts the new form row and accepts its changes, the Commit action
    ''' arrives with F4807CID still 0; only then is the identity read.
    ''' </summary>
    Private Sub tblF4807CRowChange(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        'Find out what type of change.
        If ((e.Row.RowState <> DataRowState.Deleted) And (e.Row.RowState <> DataRowState.Detached)) Then
            If ((e.Action = DataRowAction.Commit) And (e.Row.Item(Me.DsClientData.tblF4807C.F4807CIDColumn.ColumnName) = 0)) Then
                ' SELECT @@IDENTITY returns the last identity made on this connection, so it must
                ' use the adapter's own connection and run before any other insert on it.
                Dim cmd As New OleDb.OleDbCommand("SELECT @@IDENTITY", Me.TblF4807CTableAdapter.Connection)
                Dim newID As Long = cmd.ExecuteScalar
                ' Writing the ID back into the row and the field lets the next Update become an
                ' update of this row rather than a second insert.
                e.Row.Item(Me.DsClientData.tblF4807C.F4807CIDColumn.ColumnName) = newID
                Me.theF4807CID = newID
            End If
        End If
    End Sub

    Private Sub frmF4807C_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Placed on its panel, the combo's list is bound anew and shows its first account: the row's comes back.
        Me.AcctNumberComboBox.DataBindings("SelectedValue").ReadValue()
    End Sub

    ''' <summary>
    ''' Public entry that points the editor at another stored record and reloads everything for it.
    ''' </summary>
    Public Sub ReloadData(ByVal F4807CID As Integer)
        Me.theF4807CID = F4807CID
        LoadData()
    End Sub

    Private Sub ClearErrors()
    End Sub

    ''' <summary>
    ''' Loads the form row first, then uses its PayeeID to fill the payee and that payee's accounts,
    ''' so the order of these fills matters; any exception, such as no row for the ID leaving
    ''' Current empty, goes to MyErrorHandler and skips the remaining steps.
    ''' </summary>
    Private Sub LoadData()
        Try
            btnPrint.Visible = True

            ' A loaded record is treated as existing by ValidateData from here on.
            NewForm = False

            Me.TblPayeesTableAdapter.Connection = Me.Connection
            Me.TblF4807CTableAdapter.Connection = Me.Connection
            Me.TblPayeesAcctsTableAdapter.Connection = Me.Connection
            Me.TblF4807CTableAdapter.FillBy(Me.DsClientData.tblF4807C, Me.theF4807CID)
            Dim thisform As dsClientData.tblF4807CRow = CType(CType(TblF4807CBindingSource.Current, DataRowView).Row, dsClientData.tblF4807CRow)
            Me.TblPayeesTableAdapter.FillBy(Me.DsClientData.tblPayees, thisform.PayeeID)
            Me.TblPayeesAcctsTableAdapter.Fill(Me.DsClientData.tblPayeesAccts, thisform.PayeeID)
            ' The account list came after the form row: the combo takes the row's AccountID again.
            Me.AcctNumberComboBox.DataBindings("SelectedValue").ReadValue()

            Dim myRow As dsClientData.tblF4807CRow = CType(CType(TblF4807CBindingSource.Current, DataRowView).Row, dsClientData.tblF4807CRow)
            Me.thePayeeID = myRow.PayeeID

            ' The stored e-filed flag both locks the controls below and blocks deletion.
            Efiled = myRow.EFiled

            If myRow.EFiled Then
                SocialSecurityNoMaskedTextBox.ReadOnly = True
                NameTextBox.ReadOnly = True
                PayeeAddress1TextBox.ReadOnly = True
                PayeeAddress2TextBox.ReadOnly = True
                PayeeCityTextBox.ReadOnly = True
                PayeeStateTextBox.ReadOnly = True
                PayeeZipMaskedTextBox.ReadOnly = True

                AcctNumberComboBox.Enabled = False


                optFormDistGroupBoxExt.Enabled = False
                optPlanGroupBoxExt.Enabled = False
                Paid1NumericTextBox.ReadOnly = True
                Paid2NumericTextBox.ReadOnly = True
                Paid3NumericTextBox.ReadOnly = True
                Paid4NumericTextBox.ReadOnly = True
                Paid5NumericTextBox.ReadOnly = True
                Paid6NumericTextBox.ReadOnly = True
                Paid7NumericTextBox.ReadOnly = True
                Paid8NumericTextBox.ReadOnly = True
                Paid9NumericTextBox.ReadOnly = True
                Paid10NumericTextBox.ReadOnly = True
                Paid11NumericTextBox.ReadOnly = True
                Paid12NumericTextBox.ReadOnly = True
                Paid13NumericTextBox.ReadOnly = True
                Paid14NumericTextBox.ReadOnly = True
                Paid14ANumericTextBox.ReadOnly = True
                Paid14BNumericTextBox.ReadOnly = True
                Paid14CNumericTextBox.ReadOnly = True
                Paid14DNumericTextBox.ReadOnly = True
                Paid14ENumericTextBox.ReadOnly = True
                GroupBoxDistribCode.Enabled = False

                btnDelete.Enabled = False
            Else
                SocialSecurityNoMaskedTextBox.ReadOnly = False
                NameTextBox.ReadOnly = False
                PayeeAddress1TextBox.ReadOnly = False
                PayeeAddress2TextBox.ReadOnly = False
                PayeeCityTextBox.ReadOnly = False
                PayeeStateTextBox.ReadOnly = False
                PayeeZipMaskedTextBox.ReadOnly = False

                AcctNumberComboBox.Enabled = True


                optFormDistGroupBoxExt.Enabled = True
                optPlanGroupBoxExt.Enabled = True
                Paid1NumericTextBox.ReadOnly = False
                Paid2NumericTextBox.ReadOnly = False
                Paid3NumericTextBox.ReadOnly = False
                Paid4NumericTextBox.ReadOnly = False
                Paid5NumericTextBox.ReadOnly = False
                Paid6NumericTextBox.ReadOnly = False
                Paid7NumericTextBox.ReadOnly = False
                Paid8NumericTextBox.ReadOnly = False
                Paid9NumericTextBox.ReadOnly = False
                Paid10NumericTextBox.ReadOnly = False
                Paid11NumericTextBox.ReadOnly = False
                Paid12NumericTextBox.ReadOnly = True
                Paid13NumericTextBox.ReadOnly = False
                Paid14NumericTextBox.ReadOnly = False
                Paid14ANumericTextBox.ReadOnly = False
                Paid14BNumericTextBox.ReadOnly = False
                Paid14CNumericTextBox.ReadOnly = False
                Paid14DNumericTextBox.ReadOnly = False
                Paid14ENumericTextBox.ReadOnly = True
                GroupBoxDistribCode.Enabled = True

                btnDelete.Enabled = True

            End If

            ' Repeats the IEL hiding of the duplicate check box because LoadData can also run
            ' later when the host's entity changes.
            If MyHostType = ReturnType.IEL Then
                F4807CDupCheckBox.Visible = False
                Label34.Visible = False

            End If


        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Saves in a fixed order: the payee first, so an inserted payee's identity is known, then the
    ''' form row linked to it; returns False and shows the error text if either write fails.
    ''' </summary>
    Private Function SaveData() As Boolean
        'This function will validate and save the data
        If ValidateData() Then
            ' Pushes pending edits from the payee controls into the row before the adapter reads
            ' it.
            Me.TblPayeesBindingSource.EndEdit()
            Try
                ' For a new payee the insert commits and tblPayeesRowChange sets thePayeeID before
                ' the next step reads it.
                Me.TblPayeesTableAdapter.Update(Me.DsClientData.tblPayees)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try

            Dim formRow As dsClientData.tblF4807CRow = CType(CType(Me.TblF4807CBindingSource.Current, DataRowView).Row, dsClientData.tblF4807CRow)
            ' Links the form to the payee just saved, imported or loaded.
            formRow.PayeeID = thePayeeID

            ' Mono's EndEdit takes no value from the controls: the option groups, which a click can set
            ' with no validation after it, write theirs (a plan left so was saved as null); so does line 3,
            ' which Total or Partial set to 0 in code (a line 3 typed before was saved instead).
            For Each g As VALRENO.Forms.GroupBoxExt In New VALRENO.Forms.GroupBoxExt() {optFormDistGroupBoxExt, optPlanGroupBoxExt, GroupBoxDistribCode} : g.DataBindings("SelectedValue").WriteValue() : Next
            Paid3NumericTextBox.DataBindings("Text").WriteValue()
            ' Commits the form row edits so the Update below sees them.
            Me.TblF4807CBindingSource.EndEdit()

            Try
                ' For a new form the commit triggers tblF4807CRowChange, which replaces the zero
                ' ID with the new identity.
                Me.TblF4807CTableAdapter.Update(Me.DsClientData.tblF4807C)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
            ' After the first successful save the record counts as existing, so delete and print
            ' become available.
            btnDelete.Visible = True
            btnPrint.Visible = True
            NewForm = False

            Return True

        Else
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Verifique los signos de Exclamación"), MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks each field in turn, puts that field's message on its control and counts every
    ''' failure; returns True only when the count stays zero, so all problems are flagged in one
    ''' pass.
    ''' </summary>
    Private Function ValidateData() As Boolean
        Dim myError As Integer = 0
        Dim ErrMsg As String = ""

        ' Example: "123456789" is tested for repeated or consecutive digits by ValidSSN, "12345"
        ' with dashes removed is 5 characters and is reported incomplete, and "123-45-6789" is 11
        ' characters and skips ValidSSN.
        If String.IsNullOrEmpty(SocialSecurityNoMaskedTextBox.Text) Then
            myError += 1
            ErrMsg = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe incluir el seguro social de quien recibe el pago.")
        ElseIf SocialSecurityNoMaskedTextBox.Text.Replace("-", "").Length <> 9 Then
            myError += 1
            ErrMsg = GetTextLanguage("Payee's SocialSecurity Number is Incomplete.", "El número de seguro social está incompleto.")
        ElseIf SocialSecurityNoMaskedTextBox.Text.Length = 9 Then
            If Not ValidSSN(SocialSecurityNoMaskedTextBox.Text) Then
                myError += 1
                ErrMsg = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido.")
            End If
        End If
        ' For a new form an editable SSN must not belong to another payee of this entity; a
        ' read-only SSN means an existing payee was imported, so the check becomes whether that
        ' payee already has a form for the chosen account.
        If NewForm Then
            If Not SocialSecurityNoMaskedTextBox.ReadOnly Then
                Dim myObjectID As Nullable(Of Integer) = Nothing
                Try
                    myObjectID = Me.TblPayeesTableAdapter.CheckIfSSNExists(Me.SocialSecurityNoMaskedTextBox.Text, Me.thePayeeID, Me.EntityID)
                Catch ex As Exception
                    MyErrorHandler(ex)
                    myError += 1
                End Try
                If myObjectID.HasValue Then
                    myError += 1
                    ErrMsg = GetTextLanguage("This Payee Social Security Number Already Exist.", "Este número de seguro social ya existe.")
                End If
            Else
                ' SelectedValue is converted with CInt; the placeholder account row gives 0.
                Dim ObjectID As Nullable(Of Integer) = Me.TblF4807CTableAdapter.CheckIfFormExist(Me.thePayeeID, CInt(Me.AcctNumberComboBox.SelectedValue), Me.theF4807CID)
                If ObjectID.HasValue Then
                    myError += 1
                    ErrMsg = GetTextLanguage("There is already a form with this Payee and this Account Number.", "Ya esxiste una forma con este Pagador.")
                End If
            End If
        Else
            ' For a stored record the SSN check excludes this form's own ID, and the
            ' payee-plus-account duplicate check runs only when the SSN is free.
            Dim myObjectID As Nullable(Of Integer) = Nothing
            Try
                myObjectID = Me.TblPayeesTableAdapter.CheckIfSSNExistsExcludedID(Me.SocialSecurityNoMaskedTextBox.Text, Me.thePayeeID, Me.EntityID, Me.theF4807CID)
            Catch ex As Exception
                MyErrorHandler(ex)
                myError += 1
            End Try
            If myObjectID.HasValue Then
                myError += 1
                ErrMsg = GetTextLanguage("This Payee Social Security Number Already Exist.", "Este número de seguro social ya existe.")
            Else
                Dim ObjectID As Nullable(Of Integer) = Me.TblF4807CTableAdapter.CheckIfFormExist(Me.thePayeeID, CInt(Me.AcctNumberComboBox.SelectedValue), Me.theF4807CID)
                If ObjectID.HasValue Then
                    myError += 1
                    ErrMsg = GetTextLanguage("There is already a form with this Payee and this Account Number.", "Ya esxiste una forma con este Pagador.")
                End If
            End If
        End If

        ' Only the last message set above appears on the SSN box, though every failure has been
        ' counted.
        CEGerror.SetError(Me.SocialSecurityNoMaskedTextBox, ErrMsg)
        ' Cleared after each SetError so the next field starts with no message.
        ErrMsg = ""

        If String.IsNullOrEmpty(NameTextBox.Text) Then
            myError += 1
            ErrMsg = GetTextLanguage("Payee's Name Missing.", "Debe incluir el nombre de quien recibe el pago.")
        ElseIf NameTextBox.Text.Length < 2 Then
            ErrMsg = GetTextLanguage("Please include a minimum of 2 characters for the Payee Name.", "Incluya el menos 2 caracteres para el nombre.")
            myError += 1
        End If
        CEGerror.SetError(Me.NameTextBox, ErrMsg)
        ErrMsg = ""

        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) Then
            myError += 1
            ErrMsg = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")
        ElseIf PayeeAddress1TextBox.Text.Length < 4 Then
            ErrMsg = GetTextLanguage("Please include a minimum of 4 characters for the Payee Address.", "Debe incluir al menos 4 caracteres en la dirección.")
            myError += 1
        End If
        CEGerror.SetError(Me.PayeeAddress1TextBox, ErrMsg)
        ErrMsg = ""

        ' ValidCity requires at least 4 characters after trimming and no digits.
        If String.IsNullOrEmpty(PayeeCityTextBox.Text) Then
            myError += 1
            ErrMsg = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf Not ValidCity(PayeeCityTextBox.Text) Then
            myError += 1
            ErrMsg = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If
        CEGerror.SetError(Me.PayeeCityTextBox, ErrMsg)
        ErrMsg = ""
        ' ValidState requires exactly 2 characters after trimming and no digits.
        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            myError += 1
            ErrMsg = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf Not ValidState(PayeeStateTextBox.Text) Then
            myError += 1
            ErrMsg = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If
        CEGerror.SetError(Me.PayeeStateTextBox, ErrMsg)
        ErrMsg = ""
        If String.IsNullOrEmpty(PayeeZipMaskedTextBox.Text) Then
            myError += 1
            ErrMsg = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(PayeeZipMaskedTextBox.Text).Length < 5 Then
            myError += 1
            ErrMsg = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        ElseIf Not modValidations.ValidZipCode(PayeeZipMaskedTextBox.Text) Then
            myError += 1
            ErrMsg = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
        End If
        CEGerror.SetError(Me.PayeeZipMaskedTextBox, ErrMsg)
        ErrMsg = ""
        ' An account value of 0 is the blank row the account list is built with, so it means no
        ' account chosen.
        If Me.AcctNumberComboBox.SelectedValue <> 0 Then
            BankAccountPending = False
        End If

        ' For a stored record a missing account is a validation error; for a new one it only sets
        ' BankAccountPending, letting the first save go through so the payee gets an ID for adding
        ' accounts.
        If NewForm = False Then
            BankAccountPending = False
            If Me.AcctNumberComboBox.SelectedValue = 0 Then
                ErrMsg = GetTextLanguage("You must provide a account number.", "Debe proveer un número de cuenta bancaria.")
                myError += 1
            End If
            CEGerror.SetError(Me.btnBanckAcc, ErrMsg)
            ErrMsg = ""
        Else
            If Me.AcctNumberComboBox.SelectedValue <> 0 Then
                BankAccountPending = False
            Else
                BankAccountPending = True
            End If
        End If

        ' The distribution-form group must hold a value from 1 to 3; anything else, including no
        ' selection, is an error.
        If Utilities.IsNull(Me.optFormDistGroupBoxExt.SelectedValue, 0) < 1 Or Utilities.IsNull(Me.optFormDistGroupBoxExt.SelectedValue, 0) > 3 Then
            myError += 1
            ErrMsg = GetTextLanguage("Please include the Type of Distribution.", "Debe incluir el tipo de distribución.")
        End If
        CEGerror.SetError(Me.optFormDistGroupBoxExt, ErrMsg)
        ErrMsg = ""

        ' Same 1 to 3 rule for the plan-type group.
        If Utilities.IsNull(Me.optPlanGroupBoxExt.SelectedValue, 0) < 1 Or Utilities.IsNull(Me.optPlanGroupBoxExt.SelectedValue, 0) > 3 Then
            myError += 1
            ErrMsg = GetTextLanguage("Please include the Type Plan.", "Debe incluir el tipo de plan.")
        End If
        CEGerror.SetError(Me.optPlanGroupBoxExt, ErrMsg)
        ErrMsg = ""

        ' The empty cases accept codes A through L; any other value, including no selection, falls
        ' to Case Else and fails.
        Select Case Me.GroupBoxDistribCode.SelectedValue
            Case "A"
            Case "B"
            Case "C"
            Case "D"
            Case "E"
            Case "F"
            Case "G"
            Case "H"
            Case "I"
            Case "J"
            Case "K"
            Case "L"
            Case Else
                myError += 1
                ErrMsg = GetTextLanguage("The distrubution code must be between A to L.", "El código de distribución debe ser entre la A y L.")
        End Select

        CEGerror.SetError(Me.GroupBoxDistribCode, ErrMsg)
        ErrMsg = ""

        If Me.Paid13NumericTextBox.Value > 0 Then


            If Me.Paid4NumericTextBox.Value > 0 Then
                If Withheld_WithPercent(Me.Paid13NumericTextBox.Value, Me.Paid4NumericTextBox.Value, 0.2D) Then
                    myError += 1
                    ErrMsg = GetTextLanguage("The amount withheld must be 20% the tributable amount.", "La cantidad retenida debe ser el 20% de la cantidad tributable.")
                End If
            End If
            CEGerror.SetError(Me.Paid4NumericTextBox, ErrMsg)
            ErrMsg = ""


            If Me.Paid5NumericTextBox.Value > 0 Then
                If Withheld_WithPercent(Me.Paid13NumericTextBox.Value, Me.Paid5NumericTextBox.Value, 0.1D) Then
                    myError += 1
                    ErrMsg = GetTextLanguage("The amount withheld must be 10% the tributable amount.", "La cantidad retenida debe ser el 10% de la cantidad tributable.")
                End If
            End If
            CEGerror.SetError(Me.Paid5NumericTextBox, ErrMsg)
            ErrMsg = ""

            If Me.Paid6NumericTextBox.Value > 0 Then
                If Withheld_WithPercent(Me.Paid13NumericTextBox.Value, Me.Paid6NumericTextBox.Value, 0.1D) Then
                    myError += 1
                    ErrMsg = GetTextLanguage("The amount withheld must be 10% the tributable amount.", "La cantidad retenida debe ser el 10% de la cantidad tributable.")
                End If
            End If
            CEGerror.SetError(Me.Paid6NumericTextBox, ErrMsg)
            ErrMsg = ""

            If Me.Paid7NumericTextBox.Value > 0 Then
                If Withheld_WithPercentRange(Me.Paid13NumericTextBox.Value, Me.Paid7NumericTextBox.Value, 0.1D, 0.2D) Then
                    myError += 1
                    ErrMsg = GetTextLanguage("The amount withheld must be 10% or 20% of the tributable amount.", "La cantidad retenida debe ser el 10% ó 20% de la cantidad tributable.")
                End If
            End If
            CEGerror.SetError(Me.Paid7NumericTextBox, ErrMsg)
            ErrMsg = ""

            If Me.Paid8NumericTextBox.Value > 0 Then
                If Withheld_WithPercent(Me.Paid13NumericTextBox.Value, Me.Paid8NumericTextBox.Value, 0.1D) Then
                    myError += 1
                    ErrMsg = GetTextLanguage("The amount withheld must be 10% the tributable amount.", "La cantidad retenida debe ser el 10% de la cantidad tributable.")
                End If
            End If
            CEGerror.SetError(Me.Paid8NumericTextBox, ErrMsg)
            ErrMsg = ""

            If Me.Paid9NumericTextBox.Value > 0 Then
                If Withheld_WithPercent(Me.Paid13NumericTextBox.Value, Me.Paid9NumericTextBox.Value, 0.1D) Then
                    myError += 1
                    ErrMsg = GetTextLanguage("The amount withheld must be 10% the tributable amount.", "La cantidad retenida debe ser el 10% de la cantidad tributable.")
                End If
            End If
            CEGerror.SetError(Me.Paid9NumericTextBox, ErrMsg)
            ErrMsg = ""

            If Me.Paid10NumericTextBox.Value > 0 Then
                If Withheld_WithPercentRange(Me.Paid13NumericTextBox.Value, Me.Paid10NumericTextBox.Value, 0.2D, 0.29D) Then
                    myError += 1
                    ErrMsg = GetTextLanguage("The amount withheld must be 20% or 29% of the tributable amount.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad tributable.")
                End If
            End If
            CEGerror.SetError(Me.Paid10NumericTextBox, ErrMsg)
            ErrMsg = ""

        End If

        If myError > 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Picks the text by ENGLanguage, which is fixed when the control is built, so messages keep
    ''' the same language for its lifetime.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then Return parEnglishText
        Return parSpanishText
    End Function


    ''' <summary>
    ''' Rejects a 9-digit SSN that Utilities reports as all the same digit or a consecutive run;
    ''' only called when the text has exactly 9 characters.
    ''' </summary>
    Private Function ValidSSN(ByVal SSN As String) As Boolean
        If Utilities.IsRepetitiveNumber(SSN, 9) Or Utilities.IsConsecutiveNumber(SSN, 9) Then
            Return False
        Else : Return True
        End If
    End Function

    ''' <summary>
    ''' Example: "PR" and " PR " pass (trimmed length 2, no digits), while "P1" and "PRI" fail.
    ''' </summary>
    Private Function ValidState(ByVal State As String) As Boolean
        If State.Trim.Length = 2 Then
            Dim charbychar As Char
            For Each charbychar In State
                If IsNumeric(charbychar) Then
                    Return False
                End If
            Next
        Else
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Example: "Ponce" passes, "Aña" fails on length and "Bo 1" fails on the digit.
    ''' </summary>
    Private Function ValidCity(ByVal City As String) As Boolean
        If City.Trim.Length < 4 Then
            Return False
        End If

        Dim charbychar As Char

        For Each charbychar In City
            If IsNumeric(charbychar) Then
                Return False
            End If
        Next
        Return True
    End Function


    ''' <summary>
    ''' Returns True when the editor may be left: after a delete, when nothing changed, after a
    ''' successful Yes save, or after No, which cancels the edit; returns False on Cancel or a
    ''' failed save.
    ''' </summary>
    Public Function CloseForm() As Boolean
        If FormDeleted Then Return True
        Dim currView As DataRowView = CType(Me.TblF4807CBindingSource.Current, DataRowView)
        Dim myRow As dsClientData.tblF4807CRow
        Dim formRowChanged As Boolean = False
        ' Always reads the first table row, which is the single form row this editor holds; a
        ' blank new form's row is Added, so it counts as changed even if untouched.
        myRow = CType(Me.DsClientData.tblF4807C.Rows(0), dsClientData.tblF4807CRow)
        If myRow.RowState <> DataRowState.Unchanged Then formRowChanged = True
        If Utilities.DataRowChanged(currView.Row) = True Or formRowChanged = True Then
            If currView.IsNew = True Or currView.IsEdit = True Or formRowChanged = True Then
                Select Case MsgBox(GetTextLanguage("Do you wish to save changes made?", "Desea guardar los cambios?"), MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, My.Settings.MsgBoxTitle)
                    Case MsgBoxResult.Cancel
                        Return False
                    Case MsgBoxResult.Yes
                        If SaveData() = False Then Return False
                        RaiseEvent OnSaveData()
                    Case MsgBoxResult.No
                        Me.TblF4807CBindingSource.CancelEdit()
                End Select
            End If
        End If
        Return True
    End Function

    Private Sub Paid12NumericTextBox_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles Paid14ANumericTextBox.Validating, Paid14BNumericTextBox.Validating, Paid14CNumericTextBox.Validating, Paid14DNumericTextBox.Validating
        Me.ComputeForm()
    End Sub

    Private Sub ComputeForm()
        ' The first EndEdit commits the value just typed so the rest of the row is current before
        ' the totals are set.
        Me.TblF4807CBindingSource.EndEdit()
        Paid14ENumericTextBox.Value = Me.Paid14ANumericTextBox.Value + Me.Paid14BNumericTextBox.Value + Me.Paid14CNumericTextBox.Value + Me.Paid14DNumericTextBox.Value
        Paid12NumericTextBox.Value = Me.Paid14ANumericTextBox.Value + Me.Paid14BNumericTextBox.Value + Me.Paid14CNumericTextBox.Value + Me.Paid14DNumericTextBox.Value
        ' The totals are set in code on read-only boxes, so their bindings are written explicitly
        ' to get them into the row.
        Paid14ENumericTextBox.DataBindings("Text").WriteValue()
        Paid12NumericTextBox.DataBindings("Text").WriteValue()
        Me.TblF4807CBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Same identity pickup as tblF4807CRowChange, for a newly inserted payee; SaveData depends on
    ''' it to link the form to the payee.
    ''' </summary>
    Private Sub tblPayeesRowChange(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        'Find out what type of change.
        If ((e.Row.RowState <> DataRowState.Deleted) And (e.Row.RowState <> DataRowState.Detached)) Then
            If ((e.Action = DataRowAction.Commit) And (e.Row.Item(Me.DsClientData.tblPayees.PayeeIDColumn.ColumnName) = 0)) Then
                Dim cmd As New OleDb.OleDbCommand("SELECT @@IDENTITY", Me.TblPayeesTableAdapter.Connection)
                Dim newID As Long = cmd.ExecuteScalar
                e.Row.Item(Me.DsClientData.tblPayees.PayeeIDColumn.ColumnName) = newID
                Me.thePayeeID = CInt(newID)
            End If
        End If
    End Sub

    Private Sub optFormDistGroupBoxExt_OnSelectedValueChanged(ByVal value As Object) Handles optFormDistGroupBoxExt.OnSelectedValueChanged
        If rblTotal.Checked Then
            Paid3NumericTextBox.Text = 0
            Paid3NumericTextBox.Enabled = False
        End If
        If rblPartial.Checked Then
            Paid3NumericTextBox.Text = 0
            Paid3NumericTextBox.Enabled = False
        End If

        If rblAnnuity.Checked Then
            Paid3NumericTextBox.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Accounts belong to the payee, so the dialog opens only once the payee has a saved ID;
    ''' otherwise the dialog result is forced to Cancel so the refresh below is skipped.
    ''' </summary>
    Private Sub btnBanckAcc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBanckAcc.Click
        Dim myBankAcc As New frmBankAccounts(Me.TaxReturn, Me.thePayeeID)
        If Me.thePayeeID > 0 Then
            myBankAcc.ShowDialog()
        Else

            MsgBox(GetTextLanguage("Please save this record after you can add a Account Number", "Debe guardar esta forma para añadir el número de cuenta."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            myBankAcc.DialogResult = Windows.Forms.DialogResult.Cancel
        End If


        If myBankAcc.DialogResult = Windows.Forms.DialogResult.OK Then
            If myBankAcc.DialogResult = Windows.Forms.DialogResult.OK Then
                Me.TblPayeesAcctsTableAdapter.Connection = Me.Connection
                Me.ClearErrors()
                ' The account list is rebuilt from scratch after the dialog so new accounts
                ' appear.
                Me.DsClientData.tblPayeesAccts.Clear()
                ' The blank row with AcctID 0 is the "no account" entry that ValidateData treats
                ' as missing.
                Dim newClientFileBank As dsClientData.tblPayeesAcctsRow = Me.DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
                newClientFileBank.AcctID = 0
                newClientFileBank.AcctNumber = ""
                newClientFileBank.PayeeID = 0
                Me.DsClientData.tblPayeesAccts.Rows.Add(newClientFileBank)

                ' ClearBeforeFill is turned off so the fill appends the payee's accounts after the
                ' blank row, then restored for later fills.
                Me.TblPayeesAcctsTableAdapter.ClearBeforeFill = False
                Me.TblPayeesAcctsTableAdapter.Fill(Me.DsClientData.tblPayeesAccts, Me.thePayeeID)
                Me.TblPayeesAcctsTableAdapter.ClearBeforeFill = True

            End If
        End If

        ' The dialog is disposed on both paths, whether or not it was shown.
        myBankAcc.Dispose()
    End Sub

    ''' <summary>
    ''' Only for the IEL host: when a 9-character SSN already belongs to a payee of this entity, the
    ''' user can import that payee instead of entering a new one.
    ''' </summary>
    Private Sub SocialSecurityNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SocialSecurityNoMaskedTextBox.Validating
        If MyHostType = ReturnType.IEL AndAlso SocialSecurityNoMaskedTextBox.Text.Length = 9 Then
            Dim myExistPayeeID As Nullable(Of Integer) = Me.TblPayeesTableAdapter.CheckIfSSNExists(Me.SocialSecurityNoMaskedTextBox.Text, Me.thePayeeID, Me.EntityID)
            ' A null result from the lookup makes this comparison Nothing, which If treats as
            ' False, so no prompt appears.
            If myExistPayeeID <> 0 Then
                'Check if the Payee Ein Already exist in other form.
                If MsgBox(GetTextLanguage("This payee information already exists on another form. Do you wish to import the information?", "La información de este proveedor ya existe en otro formulario. ¿Desea traer la información?."), MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                    Dim newSSNPayee As Integer = Me.TblPayeesTableAdapter.GetPayeeID(Me.EntityID, Me.SocialSecurityNoMaskedTextBox.Text)
                    ' Replaces the payee row with the stored payee, then rebuilds its account list
                    ' with the blank row first.
                    Me.TblPayeesTableAdapter.FillBy(Me.DsClientData.tblPayees, newSSNPayee)
                    Me.DsClientData.tblPayeesAccts.Clear()
                    Dim ClientFileBank As dsClientData.tblPayeesAcctsRow = Me.DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
                    ClientFileBank.AcctID = 0
                    ClientFileBank.AcctNumber = ""
                    ClientFileBank.PayeeID = 0
                    Me.DsClientData.tblPayeesAccts.Rows.Add(ClientFileBank)
                    Me.TblPayeesAcctsTableAdapter.ClearBeforeFill = False
                    Me.TblPayeesAcctsTableAdapter.Fill(Me.DsClientData.tblPayeesAccts, newSSNPayee)
                    Me.TblPayeesAcctsTableAdapter.ClearBeforeFill = True
                    ' Locking the SSN tells ValidateData the payee was imported, so a new form
                    ' checks for a duplicate payee-and-account form instead of a duplicate SSN.
                    Me.SocialSecurityNoMaskedTextBox.ReadOnly = True
                    Me.thePayeeID = newSSNPayee
                Else
                    ' Declining the import clears the SSN so the duplicate is not kept.
                    Me.SocialSecurityNoMaskedTextBox.Text = ""
                End If
            End If
        End If
    End Sub
End Class
