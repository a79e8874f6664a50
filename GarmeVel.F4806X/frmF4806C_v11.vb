' Edits one payee and one withholding-form row of type "5" inside a host tax return, using typed
' DataSet tables for payees, payee bank accounts and forms that are bound to the controls. One
' constructor opens a stored form through LoadData; the other seeds a blank payee row, a blank
' form row and an account placeholder for a new entry. Saving runs ValidateData, then writes the
' payee before the form, so the identity key that tblPayeesRowChange reads back can be copied into
' the form row. tblF4806XRowChange then stores the form's own new key in theF4806XID. thePayeeID,
' theF4806XID, NewForm and BankAccountPending are shared by validation, saving, the bank-account
' dialog and printing, and CloseForm decides whether the form can be left when there are pending
' edits.
Option Explicit On
Option Strict Off

Imports GarmeVel.PluginInterface2
Imports VALRENO.Utilities
Imports VALRENO.Forms
Imports System.Reflection
Imports GarmeVel.PluginInterface
Imports System.Data.OleDb
Imports System.Drawing.Printing
Public Class frmF4806C_v11

    ''' <summary>
    ''' Raised after a successful save only when the SSN or name text differs from the values
    ''' captured at load, so listeners hear only about identity changes.
    ''' </summary>
    Public Event OnSaveData()
    ''' <summary>
    ''' Raised after DeleteForm returns without error, just before the form disposes itself.
    ''' </summary>
    Public Event OnDeleted()

    ''' <summary>
    ''' Host return object; it is cast according to MyHostType to read its connection and entity,
    ''' and it is passed to TaxReturnContainer to find the control that hosts this form.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDbConnection
    ''' <summary>
    ''' Entity of the host return; it is stamped on new payee and form rows and passed to the
    ''' duplicate-SSN lookups and the report's basic-info fill.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' Stays True for annual and parent hosts; only the IEL constructor branches read the UI
    ''' culture, so Spanish text from GetTextLanguage can appear only there.
    ''' </summary>
    Dim ENGLanguage As Boolean = True
    ''' <summary>
    ''' True from the new-record constructor until the first successful SaveData or LoadData; it
    ''' selects which duplicate checks ValidateData runs and how a missing bank account is treated.
    ''' </summary>
    Dim NewForm As Boolean = False
    ''' <summary>
    ''' Set by ValidateData; if it is still True after a save, btnSave_Click flags the account
    ''' button instead of reporting success.
    ''' </summary>
    Dim BankAccountPending As Boolean = True
    Dim Utilities As Functions = New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Key of the form row being edited; it stays unset for a new form until tblF4806XRowChange
    ''' reads back the insert's identity.
    ''' </summary>
    Public theF4806XID As Integer
    ''' <summary>
    ''' Payee key: taken from the form in LoadData, from the identity after an insert, or from an
    ''' imported payee; a value of 0 or less means no payee is saved yet.
    ''' </summary>
    Private thePayeeID As Integer
    ''' <summary>
    ''' Copied from the loaded row; when True, LoadData locks the inputs and btnDelete_Click refuses
    ''' to delete.
    ''' </summary>
    Private Efiled As Boolean = False
    ''' <summary>
    ''' Form type code written to new rows and passed to CheckIfFormExists; btnPrint_Click passes
    ''' the same "5" to the printer.
    ''' </summary>
    Dim ThisFormF4806XType As String = "5"
    Dim FormDeleted As Boolean = False
    ''' <summary>
    ''' Captured in LoadData and never set for a new form; VB compares Nothing as an empty string,
    ''' so any SSN or name typed into a new form counts as changed.
    ''' </summary>
    Private OriginalSocialSecurity As String
    Private OriginalName As String

    ''' <summary>
    ''' Opens the stored form with key F4806XID. The connection and entity are read from the host
    ''' before LoadData, because LoadData hands Connection to the adapters; the row-change handlers
    ''' are attached only after this first load.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal F4806XID As Integer)

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        theF4806XID = F4806XID
        TaxReturn = theTaxReturn
        ' Annual and parent hosts also reload this form through LoadData whenever the host raises
        ' OnEntitySelectedChanged.
        If MyHostType = ReturnType.ANNUAL Then
            Dim MyTaxReturn As AnnualTaxReturn = theTaxReturn
            Connection = MyTaxReturn.FileConnection
            EntityID = MyTaxReturn.EntityID
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim MyTaxReturn As InformativeTaxReturn = theTaxReturn
            Connection = MyTaxReturn.FileConnection
            EntityID = MyTaxReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim MyTaxReturn As IELTaxReturn = theTaxReturn
            Connection = MyTaxReturn.FileConnection
            EntityID = MyTaxReturn.EntityID
            ' This compares the culture's language. "en" or "en-US" gives English, while
            ' "es-PR" gives Spanish.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        LoadData()

        If MyHostType <> ReturnType.IEL Then
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor

            Me.CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            Me.CollapsablePanel2.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel2.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        Else
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            ' IEL hosts hide CustomPanel3 and keep the default heading colors, replacing only the
            ' header text when the language is Spanish.
            Me.CustomPanel3.Visible = False
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            If ENGLanguage = False Then
                Me.CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                Me.CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS SUJETOS A RETENCION - NO RESIDENTES"
            End If
        End If
        ' These handlers write keys generated by the database back into rows after an insert;
        ' SaveData relies on them to link the form to its payee.
        AddHandler Me.DsClientData.tblPayees.RowChanged, AddressOf tblPayeesRowChange
        AddHandler Me.DsClientData.tblF4806X.RowChanged, AddressOf tblF4806XRowChange

    End Sub
    ''' <summary>
    ''' Prepares a new, unsaved form: LoadData is not called, so the adapters get the connection
    ''' here and in-memory rows are created instead of filled.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        NewForm = True

        TaxReturn = theTaxReturn
        Dim theRowAcct As dsClientData.tblPayeesAcctsRow
        Dim theRowPayee As dsClientData.tblPayeesRow
        Dim theRowForm As dsClientData.tblF4806XRow

        If MyHostType = ReturnType.ANNUAL Then
            Dim MyTaxReturn As AnnualTaxReturn = theTaxReturn
            Connection = MyTaxReturn.FileConnection
            EntityID = MyTaxReturn.EntityID
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim MyTaxReturn As InformativeTaxReturn = theTaxReturn
            Connection = MyTaxReturn.FileConnection
            EntityID = MyTaxReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim MyTaxReturn As IELTaxReturn = theTaxReturn
            Connection = MyTaxReturn.FileConnection
            EntityID = MyTaxReturn.EntityID
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If
        If MyHostType <> ReturnType.IEL Then
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor

            Me.CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            Me.CollapsablePanel2.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel2.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        Else
            ' For IEL hosts, printing a new form is hidden until SaveData or LoadData shows the
            ' button again.
            Me.btnPrint.Visible = False
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            Me.CustomPanel3.Visible = False
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            If ENGLanguage = False Then
                Me.CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                Me.CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS SUJETOS A RETENCION - NO RESIDENTES"
            End If
        End If
        TblPayeesTableAdapter.Connection = Connection
        TblF4806XTableAdapter.Connection = Connection
        TblPayeesAcctsTableAdapter.Connection = Connection

        ' Default values for the new payee; PayeeID is left to the database, and its key arrives
        ' through tblPayeesRowChange on save.
        theRowPayee = Me.DsClientData.tblPayees.NewtblPayeesRow()
        theRowPayee.EntityID = EntityID
        theRowPayee.Citizenship = 1
        theRowPayee.Engaged = False
        theRowPayee.ImportID = 0
        theRowPayee.PayeeActive = True
        theRowPayee.Residency = 2
        theRowPayee.TypeOfBusiness = 1
        theRowPayee.TypeOfEntity = 0
        theRowPayee.TypeOfWithholding = 1
        theRowPayee.CreatedDateTime = Date.Now()
        DsClientData.tblPayees.AddtblPayeesRow(theRowPayee)

        ' F4806XID 0 marks the row as unsaved; tblF4806XRowChange replaces any key of 0 or less
        ' with the identity value after the insert.
        theRowForm = Me.DsClientData.tblF4806X.NewtblF4806XRow
        theRowForm.F4806XType = ThisFormF4806XType
        theRowForm.EntityID = EntityID
        theRowForm.F4806XID = 0
        DsClientData.tblF4806X.AddtblF4806XRow(theRowForm)

        Me.DsClientData.tblPayeesAccts.Clear()
        ' The placeholder account, with AcctID 0 and an empty number, is the "no account" entry;
        ' ValidateData treats a selected value of 0 as no bank account chosen.
        theRowAcct = Me.DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow()
        theRowAcct.AcctID = 0
        theRowAcct.AcctNumber = ""
        theRowAcct.PayeeID = 0
        Me.DsClientData.tblPayeesAccts.Rows.Add(theRowAcct)
        ' AcceptChanges leaves the placeholder Unchanged, so it is not sent to the database as a
        ' new account.
        Me.DsClientData.tblPayeesAccts.AcceptChanges()
        ' Rows added to the account table from now on without a value for IsNew get True.
        Me.DsClientData.tblPayeesAccts.IsNewColumn.DefaultValue = True
        AddHandler Me.DsClientData.tblPayees.RowChanged, AddressOf tblPayeesRowChange
        AddHandler Me.DsClientData.tblF4806X.RowChanged, AddressOf tblF4806XRowChange
        ' A new form has nothing stored to delete yet; SaveData shows the button after the first
        ' successful save.
        Me.btnDelete.Visible = False

    End Sub

    ''' <summary>
    ''' Leaving the form runs the same save prompt as Cancel; if the user cancels the prompt or the
    ''' save fails, focus stays here.
    ''' </summary>
    Private Sub frmF4806C_v11_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If Not CloseForm() Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Switches this editor to another stored form and reloads the payee, accounts and form row for
    ''' it.
    ''' </summary>
    Public Sub ReloadData(ByVal FormID As Integer)
        theF4806XID = FormID
        LoadData()
    End Sub

    ''' <summary>
    ''' Loads the payee, accounts and form row for theF4806XID and sets editability from the form's
    ''' e-filed flag. Any exception, including a missing form row, goes to ErrorHandler and can
    ''' leave the controls only partly loaded.
    ''' </summary>
    Private Sub LoadData()
        Try
            Me.btnPrint.Visible = True
            NewForm = False
            TblPayeesTableAdapter.Connection = Connection
            TblF4806XTableAdapter.Connection = Connection
            TblPayeesAcctsTableAdapter.Connection = Connection

            ' The payee key comes from the form row so that the account and payee fills below can
            ' use it.
            thePayeeID = TblF4806XTableAdapter.GetPayeeIDByForm(theF4806XID)

            ClearErrors()
            ' Rebuilds the account list as the placeholder plus the stored accounts;
            ' ClearBeforeFill False keeps the placeholder while Fill appends. Example: a payee
            ' with two accounts yields three rows, with AcctID 0 first.
            Me.DsClientData.tblPayeesAccts.Clear()
            Dim theRowAcct As dsClientData.tblPayeesAcctsRow
            theRowAcct = Me.DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow()
            theRowAcct.AcctID = 0
            theRowAcct.AcctNumber = ""
            theRowAcct.PayeeID = 0
            Me.DsClientData.tblPayeesAccts.Rows.Add(theRowAcct)
            Me.TblPayeesAcctsTableAdapter.ClearBeforeFill = False
            Me.TblPayeesAcctsTableAdapter.Fill(Me.DsClientData.tblPayeesAccts, thePayeeID)
            Me.TblF4806XTableAdapter.FillByFormID(Me.DsClientData.tblF4806X, theF4806XID)
            ' Current row of the binding source after the fill; if FillByFormID returned no row,
            ' Current is Nothing and this cast throws into the Catch.
            Dim theRowNow As dsClientData.tblF4806XRow = CType(CType(Me.TblF4806XBindingSource.Current, DataRowView).Row, dsClientData.tblF4806XRow)
            Me.TblPayeesTableAdapter.FillBy(Me.DsClientData.tblPayees, thePayeeID)
            Dim theRowPayee As dsClientData.tblPayeesRow
            theRowPayee = CType(CType(Me.TblPayeesBindingSource.Current, DataRowView).Row, dsClientData.tblPayeesRow)
            ' These values are the baseline for the OnSaveData checks in CloseForm, btnSave_Click
            ' and btnPrint_Click.
            OriginalSocialSecurity = theRowPayee.SocialSecurityNo
            OriginalName = theRowPayee.Name
            Efiled = theRowNow.EFiled
            ' An e-filed form is read-only: every payee and amount input is locked and delete is
            ' disabled. Otherwise all of them are reopened, because the same instance can be
            ' reloaded with another record through ReloadData or a host entity change.
            If theRowNow.EFiled = True Then
                Me.SocialSecurityNoTextBox.ReadOnly = True
                Me.NameTextBox.ReadOnly = True
                Me.PayeeAddress1TextBox.ReadOnly = True
                Me.PayeeAddress2TextBox.ReadOnly = True
                Me.PayeeCityTextBox.ReadOnly = True
                Me.PayeeStateTextBox.ReadOnly = True
                Me.PayeeZipTextBox.ReadOnly = True
                Me.AcctNumberComboBox.Enabled = False
                Me.F4806Paid01NumericTextBox.ReadOnly = True
                Me.F4806Paid02NumericTextBox.ReadOnly = True
                Me.F4806Paid03NumericTextBox.ReadOnly = True
                Me.F4806Paid04NumericTextBox.ReadOnly = True
                Me.F4806Paid05NumericTextBox.ReadOnly = True
                Me.F4806Paid06NumericTextBox.ReadOnly = True
                Me.F4806Paid07NumericTextBox.ReadOnly = True
                Me.F4806Paid08NumericTextBox.ReadOnly = True
                Me.F4806Paid09NumericTextBox.ReadOnly = True
                Me.F4806Paid10NumericTextBox.ReadOnly = True
                Me.F4806Paid11NumericTextBox.ReadOnly = True
                Me.F4806With01NumericTextBox.ReadOnly = True
                Me.F4806With02NumericTextBox.ReadOnly = True
                Me.F4806With03NumericTextBox.ReadOnly = True
                Me.F4806With04NumericTextBox.ReadOnly = True
                Me.F4806With05NumericTextBox.ReadOnly = True
                Me.F4806With06NumericTextBox.ReadOnly = True
                Me.F4806With07NumericTextBox.ReadOnly = True
                Me.F4806With08NumericTextBox.ReadOnly = True
                Me.F4806With09NumericTextBox.ReadOnly = True
                Me.F4806With10NumericTextBox.ReadOnly = True
                Me.F4806With11NumericTextBox.ReadOnly = True
                Me.btnDelete.Enabled = False
            Else
                Me.SocialSecurityNoTextBox.ReadOnly = False
                Me.NameTextBox.ReadOnly = False
                Me.PayeeAddress1TextBox.ReadOnly = False
                Me.PayeeAddress2TextBox.ReadOnly = False
                Me.PayeeCityTextBox.ReadOnly = False
                Me.PayeeStateTextBox.ReadOnly = False
                Me.PayeeZipTextBox.ReadOnly = False
                Me.AcctNumberComboBox.Enabled = True
                Me.F4806Paid01NumericTextBox.ReadOnly = False
                Me.F4806Paid02NumericTextBox.ReadOnly = False
                Me.F4806Paid03NumericTextBox.ReadOnly = False
                Me.F4806Paid04NumericTextBox.ReadOnly = False
                Me.F4806Paid05NumericTextBox.ReadOnly = False
                Me.F4806Paid06NumericTextBox.ReadOnly = False
                Me.F4806Paid07NumericTextBox.ReadOnly = False
                Me.F4806Paid08NumericTextBox.ReadOnly = False
                Me.F4806Paid09NumericTextBox.ReadOnly = False
                Me.F4806Paid10NumericTextBox.ReadOnly = False
                Me.F4806Paid11NumericTextBox.ReadOnly = False
                Me.F4806With01NumericTextBox.ReadOnly = False
                Me.F4806With02NumericTextBox.ReadOnly = False
                Me.F4806With03NumericTextBox.ReadOnly = False
                Me.F4806With04NumericTextBox.ReadOnly = False
                Me.F4806With05NumericTextBox.ReadOnly = False
                Me.F4806With06NumericTextBox.ReadOnly = False
                Me.F4806With07NumericTextBox.ReadOnly = False
                Me.F4806With08NumericTextBox.ReadOnly = False
                Me.F4806With09NumericTextBox.ReadOnly = False
                Me.F4806With10NumericTextBox.ReadOnly = False
                Me.F4806With11NumericTextBox.ReadOnly = False
                Me.btnDelete.Enabled = True

            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try


    End Sub

    Private Sub tblPayeesRowChange(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        If (e.Row.RowState <> DataRowState.Deleted) And (e.Row.RowState <> DataRowState.Detached) Then
            If (e.Action = DataRowAction.Commit) And e.Row.Item(Me.DsClientData.tblPayees.PayeeIDColumn.ColumnName) <= 0 Then
                Dim SQL As String = "SELECT @@IDENTITY"
                Dim newCMD As OleDbCommand = New OleDbCommand(SQL, Me.TblPayeesTableAdapter.Connection)
                Dim keyFK As Long = newCMD.ExecuteScalar()
                e.Row.Item(Me.DsClientData.tblPayees.PayeeIDColumn.ColumnName) = keyFK
                ' Committing again keeps the key assignment from leaving the row Modified; the
                ' Commit event raised by this call finds a positive key and does nothing.
                e.Row.AcceptChanges()
                thePayeeID = keyFK
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same identity read-back for the form row; its key goes into theF4806XID, which printing,
    ''' deleting and the exclude-ID checks use afterward.
    ''' </summary>
    Private Sub tblF4806XRowChange(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        If (e.Row.RowState <> DataRowState.Deleted) And (e.Row.RowState <> DataRowState.Detached) Then
            If (e.Action = DataRowAction.Commit) And e.Row.Item(Me.DsClientData.tblF4806X.F4806XIDColumn.ColumnName) <= 0 Then
                Dim SQL As String = "SELECT @@IDENTITY"
                Dim newCMD As OleDbCommand = New OleDbCommand(SQL, Me.TblF4806XTableAdapter.Connection)
                Dim keyFK As Long = newCMD.ExecuteScalar()
                e.Row.Item(Me.DsClientData.tblF4806X.F4806XIDColumn.ColumnName) = keyFK
                e.Row.AcceptChanges()
                theF4806XID = keyFK
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves the payee and then the form. It returns False on a validation failure or on an adapter
    ''' exception, whose message is shown; if the form update fails, the payee has already been
    ''' written.
    ''' </summary>
    Private Function SaveData() As Boolean
        If ValidateData() Then
            ' EndEdit pushes pending control edits into the payee row before Update sends them.
            Me.TblPayeesBindingSource.EndEdit()
            Try
                Me.TblPayeesTableAdapter.Update(Me.DsClientData.tblPayees)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try

            ' The payee update had to run first, because a new payee's key exists only after
            ' tblPayeesRowChange sets thePayeeID. Example: the new payee gets identity 57, so the
            ' form row is inserted with PayeeID 57.
            Dim theRowNow As dsClientData.tblF4806XRow = CType(CType(Me.TblF4806XBindingSource.Current, DataRowView).Row, dsClientData.tblF4806XRow)
            theRowNow.PayeeID = thePayeeID
            Me.TblF4806XBindingSource.EndEdit()
            Try
                Me.TblF4806XTableAdapter.Update(Me.DsClientData.tblF4806X)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try

            ' Once saved, the record can be deleted and printed, and later validation uses the
            ' checks for existing forms.
            Me.btnDelete.Visible = True
            Me.btnPrint.Visible = True
            NewForm = False
            Return True
        Else
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Favor de verificar los signos de exclamación."), , My.Settings.MsgBoxTitle)
            Return False
        End If
    End Function
    ''' <summary>
    ''' Runs every field check, setting each field's message on the CEGerror provider and counting
    ''' failures; it returns True only when the count is 0. Within one field block a later message
    ''' overwrites an earlier one, but every failure still adds to the count.
    ''' </summary>
    Private Function ValidateData() As Boolean
        Dim ErrorCount As Integer = 0
        Dim PayeeExists As Integer?
        Dim Paid04 As Decimal
        Dim Total18 As Decimal
        Dim ThisMessage As String = ""
        ' Example: SSN "123" fails the length test; ValidSSN runs only for text of 4 or more
        ' characters.
        If String.IsNullOrEmpty(SocialSecurityNoTextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe entrar el número de seguro social.")
        ElseIf SocialSecurityNoTextBox.Text.Length < 4 Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Payee's SocialSecurity Number is Invalid.", "El seguro social no es válido.")
        ElseIf ValidSSN(SocialSecurityNoTextBox.Text) = False Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido.")
        End If
        ' For a new form, an editable SSN means a new payee, so the SSN must not already exist for
        ' this entity. A read-only SSN means a payee imported in
        ' SocialSecurityNoTextBox_Validating, so the check is instead that this payee and account
        ' have no form of this type yet.
        If NewForm = True Then
            If SocialSecurityNoTextBox.ReadOnly = False Then
                Try
                    ' An exception from the lookup is swallowed and leaves PayeeExists empty,
                    ' which passes as no duplicate.
                    PayeeExists = TblPayeesTableAdapter.CheckIfSSNExists(SocialSecurityNoTextBox.Text, thePayeeID, EntityID)
                Catch ex As System.Exception
                End Try

                ' A duplicate message replaces any earlier SSN message, so an SSN that is both
                ' rejected by ValidSSN and already stored adds 2 to the count but shows only this
                ' text.
                If PayeeExists.HasValue Then
                    ErrorCount = ErrorCount + 1
                    ThisMessage = GetTextLanguage("This Payee Social Security Number Already Exist.", "Este número de seguro social ya existe.")

                End If
            Else
                Dim thisFormExist As Integer?
                thisFormExist = TblF4806XTableAdapter.CheckIfFormExists(ThisFormF4806XType, thePayeeID, AcctNumberComboBox.SelectedValue, theF4806XID)
                If thisFormExist.HasValue Then

                    ErrorCount = ErrorCount + 1
                    ThisMessage = GetTextLanguage("There is already a form with this Payee and this Account Number.", "Ya esxiste una forma con este Pagador.")

                End If

            End If
        Else
            ' Existing form: the SSN lookup also receives theF4806XID, and the duplicate-form
            ' check runs only when the SSN lookup finds nothing.
            Dim PayeeExistsExcludeFormID As Integer?
            Dim thisFormExistExcludeFormID As Integer?
            Try
                PayeeExistsExcludeFormID = TblPayeesTableAdapter.CheckIfSSNExistsExcludeID(SocialSecurityNoTextBox.Text, thePayeeID, EntityID, theF4806XID)
            Catch ex As System.Exception
            End Try

            If PayeeExistsExcludeFormID.HasValue Then
                ErrorCount = ErrorCount + 1
                ThisMessage = GetTextLanguage("This Payee Social Security Number Already Exist.", "Este número de seguro social ya existe.")
            Else
                thisFormExistExcludeFormID = TblF4806XTableAdapter.CheckIfFormExists(ThisFormF4806XType, thePayeeID, AcctNumberComboBox.SelectedValue, theF4806XID)
                If thisFormExistExcludeFormID.HasValue Then

                    ErrorCount = ErrorCount + 1
                    ThisMessage = GetTextLanguage("There is already a form with this Payee and this Account Number.", "Ya esxiste una forma con este Pagador.")

                End If
            End If
        End If
        CEGerror.SetError(Me.SocialSecurityNoTextBox, ThisMessage) : ThisMessage = ""

        If String.IsNullOrEmpty(NameTextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Payee's Name Missing.", "Falta el nombre del pagador.")
        ElseIf NameTextBox.Text.Length < 2 Then
            ThisMessage = GetTextLanguage("Please include a minimum of 2 characters for the Payee Name.", "Incluya el menos 2 caracteres para el nombre.")
            ErrorCount = ErrorCount + 1
        End If
        CEGerror.SetError(Me.NameTextBox, ThisMessage) : ThisMessage = ""

        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")
        ElseIf PayeeAddress1TextBox.Text.Length < 3 Then
            ThisMessage = GetTextLanguage("Please include a minimum of 3 characters for the Address.", "Incluya el menos 3 caracteres para la dirección.")
            ErrorCount = ErrorCount + 1
        End If
        CEGerror.SetError(Me.PayeeAddress1TextBox, ThisMessage) : ThisMessage = ""
        If String.IsNullOrEmpty(PayeeCityTextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf Trim(PayeeCityTextBox.Text).Length < 4 Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If
        CEGerror.SetError(Me.PayeeCityTextBox, ThisMessage) : ThisMessage = ""
        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf Trim(PayeeStateTextBox.Text).Length < 2 Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If
        CEGerror.SetError(Me.PayeeStateTextBox, ThisMessage) : ThisMessage = ""

        If String.IsNullOrEmpty(PayeeZipTextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(PayeeZipTextBox.Text).Length < 5 Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        End If
        CEGerror.SetError(Me.PayeeZipTextBox, ThisMessage) : ThisMessage = ""

        ' SelectedValue 0 is the placeholder row, so any other value means a real account is
        ' chosen.
        If ((AcctNumberComboBox.SelectedValue) <> 0) Then
            BankAccountPending = False
        End If
        ' Paid04 and Total18 come from boxes 04 and 07; their Text converts to Decimal implicitly
        ' under Option Strict Off.
        Paid04 = F4806Paid04NumericTextBox.Text
        Total18 = F4806Paid07NumericTextBox.Text

        ' An account is expected only when box 04 or box 07 has an amount, unless BankAnswer
        ' already records that the user chose to go without one.
        If (Total18 > 0) Or (Paid04 > 0) Then
            If BankAnswerCheckBox.Checked = False Then

                ' And binds tighter than Or, so this reads: no account and (Paid04 > 0 or Total18
                ' > 0). Example: Paid04 100, Total18 0 and the placeholder selected, so the
                ' question is asked.
                If (AcctNumberComboBox.SelectedValue = 0) And (Paid04 > 0) Or (AcctNumberComboBox.SelectedValue = 0) And (Total18 > 0) Then
                    Dim myYesNOVariable As MsgBoxResult
                    myYesNOVariable = MsgBox((GetTextLanguage("Are you sure you DON'T want to include the Bank Account number for Interest or Dividends?", "Esta seguro que NO desea añadir el Numero de Cuenta Bancaria para Intereses o Dividendos?")), MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                    Select Case myYesNOVariable
                        Case MsgBoxResult.Yes
                            ' BankAnswer is bound to the form row; writing its binding saves a Yes
                            ' with the form, and the question isn't asked again.
                            BankAnswerCheckBox.Checked = True
                            BankAnswerCheckBox.DataBindings("Checked").WriteValue()
                        Case Else
                            ' Declining leaves the account pending; for a new form, btnSave_Click
                            ' then flags the account button after saving.
                            BankAccountPending = True
                    End Select

                End If

            End If
            ' Existing forms never stay pending. A missing account is an error unless it was
            ' declined, and a selected account with no such amounts is also an error.
            If NewForm = False Then

                BankAccountPending = False
                If BankAnswerCheckBox.Checked = False Then
                    ' A length below 4 also covers the placeholder, whose text is empty.
                    If AcctNumberComboBox.Text.Length < 4 And Paid04 > 0 Or AcctNumberComboBox.Text.Length < 4 And Total18 > 0 Then
                        ThisMessage = GetTextLanguage("Please include a valid Account Number.", "Debe incluir un número de cuenta bancaria válido.")
                        ErrorCount = ErrorCount + 1
                    End If
                    CEGerror.SetError(btnBanckAcc, ThisMessage)
                End If
                If (AcctNumberComboBox.SelectedValue <> 0) And ((Total18 + Paid04) = 0) Then
                    ThisMessage = GetTextLanguage("If you don't have amounts in Interest or Dividends you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Intereses o Dividendos, no puede incluir Numero de Cuenta Bancaria.")
                    ErrorCount = ErrorCount + 1
                End If

            Else

                ' A new form cannot get an account before it is saved, because btnBanckAcc_Click
                ' needs a payee key. The save goes ahead, and BankAccountPending records whether
                ' an account is still owed.
                If (AcctNumberComboBox.SelectedValue) <> 0 Or BankAnswerCheckBox.Checked Then
                    BankAccountPending = False
                Else
                    BankAccountPending = True
                End If

            End If

        Else
            ' With no amounts in boxes 04 and 07 no account is needed, and an existing form that
            ' has one selected is an error.
            BankAccountPending = False
            If NewForm = False And (AcctNumberComboBox.SelectedValue <> 0) Then
                ThisMessage = GetTextLanguage("If you don't have amounts in Interest or Dividends you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Intereses o Dividendos, no puede incluir Numero de Cuenta Bancaria.")
                ErrorCount = ErrorCount + 1
            End If
        End If

        CEGerror.SetError(btnBanckAcc, ThisMessage) : ThisMessage = ""
        Dim ThisMessageW As String = GetTextLanguage("- Every amount paid must have a withheld amount." & vbNewLine & "- The amount withheld can not be greater than the amount paid.", "- Para toda cantidad pagada debe haber retención." & vbNewLine & "- La cantidad retenida no puede ser mayor a la cantidad pagada.")
        ' A True from either helper marks the line as failing; the rate test runs only when the
        ' withheld test passes, so each line shows at most one message.
        If WithheldMissing(F4806Paid01NumericTextBox.Value, F4806With01NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(F4806Paid01NumericTextBox.Value, F4806With01NumericTextBox.Value, 0.2D, 0.29D) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("The amount withheld must be 20% or 29% the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With01NumericTextBox, ThisMessage) : ThisMessage = ""

        If WithheldMissing(F4806Paid02NumericTextBox.Value, F4806With02NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(F4806Paid02NumericTextBox.Value, F4806With02NumericTextBox.Value, 0.2D) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("The amount withheld must be at least 20% the amount paid.", "La cantidad retenida debe ser al menos el 20% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With02NumericTextBox, ThisMessage) : ThisMessage = ""

        If WithheldMissing(F4806Paid03NumericTextBox.Value, F4806With03NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(F4806Paid03NumericTextBox.Value, F4806With03NumericTextBox.Value, 0.1D, 0.25D) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("The amount withheld must be 10% or 25% the amount paid.", "La cantidad retenida debe ser el 10% ó 25% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With03NumericTextBox, ThisMessage) : ThisMessage = ""

        If WithheldMissing(F4806Paid04NumericTextBox.Value, F4806With04NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(F4806Paid04NumericTextBox.Value, F4806With04NumericTextBox.Value, 0.1D) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("The amount withheld must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos el 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With04NumericTextBox, ThisMessage) : ThisMessage = ""

        If WithheldMissing(F4806Paid05NumericTextBox.Value, F4806With05NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(F4806Paid05NumericTextBox.Value, F4806With05NumericTextBox.Value, 0.2D, 0.29D) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("The amount withheld must be 20% or 29% the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With05NumericTextBox, ThisMessage) : ThisMessage = ""

        If WithheldMissing(F4806Paid06NumericTextBox.Value, F4806With06NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(F4806Paid06NumericTextBox.Value, F4806With06NumericTextBox.Value, 0.1D) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("The amount withheld must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos el 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With06NumericTextBox, ThisMessage) : ThisMessage = ""

        If WithheldMissing(F4806Paid07NumericTextBox.Value, F4806With07NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(F4806Paid07NumericTextBox.Value, F4806With07NumericTextBox.Value, 0.2D, 0.29D) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("The amount withheld must be 20% or 29% the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With07NumericTextBox, ThisMessage) : ThisMessage = ""

        If WithheldMissing(F4806Paid08NumericTextBox.Value, F4806With08NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(F4806Paid08NumericTextBox.Value, F4806With08NumericTextBox.Value, 0.2D, 0.29D) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("The amount withheld must be 20% or 29% the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With08NumericTextBox, ThisMessage) : ThisMessage = ""

        If WithheldMissing(F4806Paid09NumericTextBox.Value, F4806With09NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercentRange(F4806Paid09NumericTextBox.Value, F4806With09NumericTextBox.Value, 0.2D, 0.29D) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("The amount withheld must be 20% or 29% the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With09NumericTextBox, ThisMessage) : ThisMessage = ""

        If WithheldMissing(F4806Paid10NumericTextBox.Value, F4806With10NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        ElseIf MyHostType = ReturnType.IEL And Withheld_WithPercent(F4806Paid10NumericTextBox.Value, F4806With10NumericTextBox.Value, 0.1D) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("The amount withheld must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos el 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With10NumericTextBox, ThisMessage) : ThisMessage = ""

        If WithheldMissing(F4806Paid11NumericTextBox.Value, F4806With11NumericTextBox.Value) = True Then
            ErrorCount = ErrorCount + 1
            ThisMessage = ThisMessageW
        End If
        CEGerror.SetError(Me.F4806With11NumericTextBox, ThisMessage) : ThisMessage = ""

        If (CDec(F4806Paid01NumericTextBox.Text) + CDec(F4806Paid02NumericTextBox.Text) + CDec(F4806Paid03NumericTextBox.Text) + CDec(F4806Paid04NumericTextBox.Text) + CDec(F4806Paid05NumericTextBox.Text) + CDec(F4806Paid06NumericTextBox.Text) + CDec(F4806Paid07NumericTextBox.Text) + CDec(F4806Paid08NumericTextBox.Text) + CDec(F4806Paid09NumericTextBox.Text) + CDec(F4806Paid10NumericTextBox.Text) + CDec(F4806Paid11NumericTextBox.Text)) = 0 Then
            MsgBox(GetTextLanguage("Total amounts paid can't be zero.", "La suma de cantidades pagadas no puede ser cero."), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al Usuario"))
            ErrorCount = ErrorCount + 1
            ThisMessage = GetTextLanguage("Total amounts paid can't be zero.", "La suma de cantidades pagadas no puede ser cero.")
        End If
        CEGerror.SetError(Me.F4806Paid01NumericTextBox, ThisMessage) : ThisMessage = "Error"


        If ErrorCount > 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Rejects the SSN when either Utilities test over its full length returns True; otherwise it
    ''' is accepted.
    ''' </summary>
    Private Function ValidSSN(ByVal SSN As String) As Boolean

        If Utilities.IsRepetitiveNumber(SSN, SSN.Length) Or Utilities.IsConsecutiveNumber(SSN, SSN.Length) Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Asks whether to save pending edits; it returns False only when the user cancels or the save
    ''' fails, and callers then keep the form open. It reads payee row 0, so tblPayees must hold at
    ''' least one row.
    ''' </summary>
    Public Function CloseForm() As Boolean
        Dim myView As DataRowView = CType(Me.TblF4806XBindingSource.Current, DataRowView)
        Dim ThePayeeSaved As Boolean = False
        Dim rowPayee As dsClientData.tblPayeesRow
        rowPayee = CType(DsClientData.tblPayees.Rows(0), dsClientData.tblPayeesRow)
        ' Any pending change on the payee row counts, even when the form row itself is untouched.
        If rowPayee.RowState <> DataRowState.Unchanged Then
            ThePayeeSaved = True
        End If
        If Utilities.DataRowChanged(myView.Row) Or ThePayeeSaved Then
            If myView.IsNew Or myView.IsEdit Or ThePayeeSaved Then
                ' AbortRetryIgnore (2) plus OkCancel (1) equals YesNoCancel (3), which is why the
                ' cases below handle Yes, No and Cancel.
                Dim result As MsgBoxResult = MsgBox(GetTextLanguage("Do you wish to save changes made?", "¿Desea guardar los cambios realizados?"), MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, My.Settings.MsgBoxTitle)
                Select Case result
                    Case MsgBoxResult.Cancel
                        Return False
                    Case MsgBoxResult.Yes
                        If SaveData() = False Then
                            Return False
                        Else
                            ' Listeners are notified only when the SSN or the name was edited.
                            If SocialSecurityNoTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then RaiseEvent OnSaveData()
                        End If
                    Case MsgBoxResult.No
                        ' Choosing No discards pending edits on the current items of both binding
                        ' sources and lets the form close.
                        Me.TblF4806XBindingSource.CancelEdit()
                        Me.TblPayeesBindingSource.CancelEdit()
                End Select
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Clears the error icons on the payee inputs, the account combo and the eleven withheld boxes
    ''' before a load or an account reload.
    ''' </summary>
    Private Sub ClearErrors()
        Me.CEGerror.SetError(Me.SocialSecurityNoTextBox, "")
        Me.CEGerror.SetError(Me.NameTextBox, "")
        Me.CEGerror.SetError(Me.PayeeAddress1TextBox, "")
        Me.CEGerror.SetError(Me.PayeeCityTextBox, "")
        Me.CEGerror.SetError(Me.PayeeStateTextBox, "")
        Me.CEGerror.SetError(Me.PayeeZipTextBox, "")
        Me.CEGerror.SetError(Me.AcctNumberComboBox, "")


        Me.CEGerror.SetError(Me.F4806With01NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With02NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With03NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With04NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With05NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With06NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With07NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With08NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With09NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With10NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With11NumericTextBox, "")

    End Sub
    ''' <summary>
    ''' Picks the text by ENGLanguage, which only IEL hosts can set to False.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage = True Then Return parEnglishText

        Return parSpanishText


    End Function

    ''' <summary>
    ''' Success is reported only when no bank account is still pending. Otherwise the record stays
    ''' saved and the account button gets an error asking for the number; btnBanckAcc_Click can now
    ''' open its dialog because the payee has a key.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If SaveData() Then
            If BankAccountPending = False Then
                MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                If SocialSecurityNoTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then RaiseEvent OnSaveData()
            Else
                CEGerror.SetError(btnBanckAcc, GetTextLanguage("You must provide a account number.", "Debe proveer un número de cuenta bancaria."))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stops if the user cancels the save prompt or the save fails; otherwise the form, hosted as a
    ''' child control under its own name, is disposed from the host's container.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        If Not CloseForm() Then Exit Sub
        CausesValidation = False
        TaxReturnContainer(TaxReturn).Controls(Me.Name).Dispose()
    End Sub

    ''' <summary>
    ''' Printing always saves first, so a new form has its key by then. The report then reads the
    ''' stored form row by theF4806XID and the entity's basic info into a separate dataset, so it
    ''' shows the saved rows.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), vbInformation, My.Settings.MsgBoxTitle)
            If SocialSecurityNoTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then RaiseEvent OnSaveData()
            Dim myPrintDoc As Printpdf = New Printpdf
            Dim MyDatasetKey As dsClientData = New dsClientData
            Dim MyTableAdapter As dsClientDataTableAdapters.tblF4806X_rptTableAdapter = New dsClientDataTableAdapters.tblF4806X_rptTableAdapter
            Dim MyTableAdapter2 As dsClientDataTableAdapters.tblBasicInfoTableAdapter = New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            MyTableAdapter2.Connection = Connection
            MyTableAdapter.Connection = Connection
            MyTableAdapter.FillByFormID(MyDatasetKey.tblF4806X_rpt, theF4806XID)
            MyTableAdapter2.Fill(MyDatasetKey.tblBasicInfo, EntityID)
            myPrintDoc.Print(MyDatasetKey, "5")

        End If
    End Sub

    ''' <summary>
    ''' E-filed forms are never deleted here, and two confirmations are required. After the attempt
    ''' the form disposes itself, whether the delete succeeded or ErrorHandler caught a failure.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        If Not Efiled Then
            Dim DeleteAnswer As MsgBoxResult = MsgBox(GetTextLanguage("Are you sure you want to delete the Return?", "¿Esta seguro de que desea borrar esta forma?"), vbYesNo + vbQuestion, My.Settings.MsgBoxTitle)
            If DeleteAnswer = vbYes Then
                Dim DeleteAnswer2 As MsgBoxResult = MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borre esta forma se borrara toda la información. ¿Desea continuar?"), vbOKCancel + vbCritical, My.Settings.MsgBoxTitle)
                If DeleteAnswer2 = vbOK Then
                    Try
                        TblF4806XTableAdapter.Connection = Connection
                        TblF4806XTableAdapter.DeleteForm(theF4806XID)
                        FormDeleted = True
                        RaiseEvent OnDeleted()
                    Catch ex As Exception
                        ErrorHandler(ex)
                    End Try

                    TaxReturnContainer(TaxReturn).Controls(Me.Name).Dispose()
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Each key pressed on the form is translated by Utilities.KeyEvent and sent back as
    ''' keystrokes.
    ''' </summary>
    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub

    ''' <summary>
    ''' Accounts belong to a saved payee, so the dialog opens only when thePayeeID is positive;
    ''' otherwise the result is set to Cancel so nothing reloads. On OK the account list is rebuilt
    ''' as the placeholder plus the stored rows, as in LoadData, so the new account can be selected.
    ''' </summary>
    Private Sub btnBanckAcc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBanckAcc.Click
        Dim accounts As frmBankAccounts = New frmBankAccounts(TaxReturn, thePayeeID)
        If thePayeeID > 0 Then
            accounts.ShowDialog()
        Else
            MsgBox(GetTextLanguage("Please save this record then you can add an Account Number", "Debe guardar este formulario antes de añadir el número de cuenta."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            accounts.DialogResult = Windows.Forms.DialogResult.Cancel
        End If

        If accounts.DialogResult = Windows.Forms.DialogResult.OK Then
            If accounts.DialogResult = Windows.Forms.DialogResult.OK Then
                TblPayeesAcctsTableAdapter.Connection = Connection

                ClearErrors()
                Me.DsClientData.tblPayeesAccts.Clear()
                Dim theRowAcct As dsClientData.tblPayeesAcctsRow
                theRowAcct = Me.DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow()
                theRowAcct.AcctID = 0
                theRowAcct.AcctNumber = ""
                theRowAcct.PayeeID = 0
                Me.DsClientData.tblPayeesAccts.Rows.Add(theRowAcct)
                Me.TblPayeesAcctsTableAdapter.ClearBeforeFill = False
                Me.TblPayeesAcctsTableAdapter.Fill(Me.DsClientData.tblPayeesAccts, thePayeeID)
            End If
        End If
        ' The dialog is disposed on both paths, including when it was never shown.
        accounts.Dispose()
    End Sub

    ''' <summary>
    ''' IEL hosts only: when the typed SSN already belongs to a payee of this entity, the user may
    ''' import that payee instead of creating a second one. Importing loads the payee and its
    ''' accounts, locks the SSN box and adopts that payee's key, which steers ValidateData to the
    ''' duplicate-form check; declining clears the SSN.
    ''' </summary>
    Private Sub SocialSecurityNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SocialSecurityNoTextBox.Validating

        If MyHostType = ReturnType.IEL Then
            ' The lookup result is held as a nullable Boolean; an empty result makes the If below
            ' false.
            Dim PayeeExists As Boolean? = TblPayeesTableAdapter.CheckIfSSNExists(SocialSecurityNoTextBox.Text, thePayeeID, EntityID)
            If PayeeExists Then
                If MsgBox(GetTextLanguage("This payee information already exists on another form. Do you wish to import the information?", "La información de este proveedor ya existe en otro formulario. ¿Desea traer la información?."), vbYesNo, My.Settings.MsgBoxTitle) = vbYes Then
                    Dim theBankAcct As Integer
                    ' theBankAcct receives the payee key from GetPayeeID and keys both the payee
                    ' fill and the account fill.
                    theBankAcct = TblPayeesTableAdapter.GetPayeeID(EntityID, SocialSecurityNoTextBox.Text)
                    TblPayeesTableAdapter.FillBy(Me.DsClientData.tblPayees, theBankAcct)
                    ' Same placeholder-plus-accounts rebuild as in LoadData, now for the imported
                    ' payee.
                    Me.DsClientData.tblPayeesAccts.Clear()
                    Dim theRowAcct As dsClientData.tblPayeesAcctsRow
                    theRowAcct = Me.DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow()
                    theRowAcct.AcctID = 0
                    theRowAcct.AcctNumber = ""
                    theRowAcct.PayeeID = 0
                    Me.DsClientData.tblPayeesAccts.Rows.Add(theRowAcct)
                    Me.TblPayeesAcctsTableAdapter.ClearBeforeFill = False
                    Me.TblPayeesAcctsTableAdapter.Fill(Me.DsClientData.tblPayeesAccts, theBankAcct)
                    SocialSecurityNoTextBox.ReadOnly = True
                    thePayeeID = theBankAcct
                Else
                    SocialSecurityNoTextBox.Text = ""
                End If
            End If
        End If

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
End Class
